Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_FCS_JETS_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_FCS_JETS_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_FCS_JETS_SIZE.Location = New System.Drawing.Point(415, 370)
        Me.BUILD_MANAGEMENT_FCS_JETS_SIZE.Name = "BUILD_MANAGEMENT_FCS_JETS_SIZE"
        Me.BUILD_MANAGEMENT_FCS_JETS_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_FCS_JETS_SIZE.TabIndex = 2109
        Me.BUILD_MANAGEMENT_FCS_JETS_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_FCS_JETS_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_HELO_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_HELO_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_HELO_SIZE.Location = New System.Drawing.Point(415, 350)
        Me.BUILD_MANAGEMENT_DCS_HELO_SIZE.Name = "BUILD_MANAGEMENT_DCS_HELO_SIZE"
        Me.BUILD_MANAGEMENT_DCS_HELO_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_HELO_SIZE.TabIndex = 2108
        Me.BUILD_MANAGEMENT_DCS_HELO_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_HELO_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_PROP_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_PROP_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_PROP_SIZE.Location = New System.Drawing.Point(415, 330)
        Me.BUILD_MANAGEMENT_DCS_PROP_SIZE.Name = "BUILD_MANAGEMENT_DCS_PROP_SIZE"
        Me.BUILD_MANAGEMENT_DCS_PROP_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_PROP_SIZE.TabIndex = 2107
        Me.BUILD_MANAGEMENT_DCS_PROP_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_PROP_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_JETS_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_JETS_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_JETS_SIZE.Location = New System.Drawing.Point(415, 310)
        Me.BUILD_MANAGEMENT_DCS_JETS_SIZE.Name = "BUILD_MANAGEMENT_DCS_JETS_SIZE"
        Me.BUILD_MANAGEMENT_DCS_JETS_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_JETS_SIZE.TabIndex = 2106
        Me.BUILD_MANAGEMENT_DCS_JETS_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_JETS_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_TOTL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TOTL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TOTL.Location = New System.Drawing.Point(290, 530)
        Me.BUILD_MANAGEMENT_DCS_TOTL.Name = "BUILD_MANAGEMENT_DCS_TOTL"
        Me.BUILD_MANAGEMENT_DCS_TOTL.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_TOTL.TabIndex = 2105
        Me.BUILD_MANAGEMENT_DCS_TOTL.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_TOTL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_UNLC.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_UNLC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_UNLC.Location = New System.Drawing.Point(290, 510)
        Me.BUILD_MANAGEMENT_DCS_UNLC.Name = "BUILD_MANAGEMENT_DCS_UNLC"
        Me.BUILD_MANAGEMENT_DCS_UNLC.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_UNLC.TabIndex = 2104
        Me.BUILD_MANAGEMENT_DCS_UNLC.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_UNLC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_UTIL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_UTIL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_UTIL.Location = New System.Drawing.Point(290, 490)
        Me.BUILD_MANAGEMENT_DCS_UTIL.Name = "BUILD_MANAGEMENT_DCS_UTIL"
        Me.BUILD_MANAGEMENT_DCS_UTIL.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_UTIL.TabIndex = 2103
        Me.BUILD_MANAGEMENT_DCS_UTIL.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_UTIL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_DISC.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_DISC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_DISC.Location = New System.Drawing.Point(290, 470)
        Me.BUILD_MANAGEMENT_DCS_DISC.Name = "BUILD_MANAGEMENT_DCS_DISC"
        Me.BUILD_MANAGEMENT_DCS_DISC.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_DISC.TabIndex = 2102
        Me.BUILD_MANAGEMENT_DCS_DISC.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_DISC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_CAMP.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_CAMP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_CAMP.Location = New System.Drawing.Point(290, 450)
        Me.BUILD_MANAGEMENT_DCS_CAMP.Name = "BUILD_MANAGEMENT_DCS_CAMP"
        Me.BUILD_MANAGEMENT_DCS_CAMP.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_CAMP.TabIndex = 2101
        Me.BUILD_MANAGEMENT_DCS_CAMP.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_CAMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_TECH.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TECH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TECH.Location = New System.Drawing.Point(290, 430)
        Me.BUILD_MANAGEMENT_DCS_TECH.Name = "BUILD_MANAGEMENT_DCS_TECH"
        Me.BUILD_MANAGEMENT_DCS_TECH.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_TECH.TabIndex = 2100
        Me.BUILD_MANAGEMENT_DCS_TECH.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_TECH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_ASST.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_ASST.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_ASST.Location = New System.Drawing.Point(290, 410)
        Me.BUILD_MANAGEMENT_DCS_ASST.Name = "BUILD_MANAGEMENT_DCS_ASST"
        Me.BUILD_MANAGEMENT_DCS_ASST.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_ASST.TabIndex = 2099
        Me.BUILD_MANAGEMENT_DCS_ASST.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_ASST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_TRRN.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TRRN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TRRN.Location = New System.Drawing.Point(290, 390)
        Me.BUILD_MANAGEMENT_DCS_TRRN.Name = "BUILD_MANAGEMENT_DCS_TRRN"
        Me.BUILD_MANAGEMENT_DCS_TRRN.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_TRRN.TabIndex = 2098
        Me.BUILD_MANAGEMENT_DCS_TRRN.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_TRRN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_FCS_JETS.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_FCS_JETS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_FCS_JETS.Location = New System.Drawing.Point(290, 370)
        Me.BUILD_MANAGEMENT_FCS_JETS.Name = "BUILD_MANAGEMENT_FCS_JETS"
        Me.BUILD_MANAGEMENT_FCS_JETS.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_FCS_JETS.TabIndex = 2097
        Me.BUILD_MANAGEMENT_FCS_JETS.Text = "0"
        Me.BUILD_MANAGEMENT_FCS_JETS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_HELO.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_HELO.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_HELO.Location = New System.Drawing.Point(290, 350)
        Me.BUILD_MANAGEMENT_DCS_HELO.Name = "BUILD_MANAGEMENT_DCS_HELO"
        Me.BUILD_MANAGEMENT_DCS_HELO.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_HELO.TabIndex = 2096
        Me.BUILD_MANAGEMENT_DCS_HELO.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_HELO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_PROP.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_PROP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_PROP.Location = New System.Drawing.Point(290, 330)
        Me.BUILD_MANAGEMENT_DCS_PROP.Name = "BUILD_MANAGEMENT_DCS_PROP"
        Me.BUILD_MANAGEMENT_DCS_PROP.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_PROP.TabIndex = 2095
        Me.BUILD_MANAGEMENT_DCS_PROP.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_PROP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_JETS.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_JETS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_JETS.Location = New System.Drawing.Point(290, 310)
        Me.BUILD_MANAGEMENT_DCS_JETS.Name = "BUILD_MANAGEMENT_DCS_JETS"
        Me.BUILD_MANAGEMENT_DCS_JETS.Size = New System.Drawing.Size(35, 16)
        Me.BUILD_MANAGEMENT_DCS_JETS.TabIndex = 2094
        Me.BUILD_MANAGEMENT_DCS_JETS.Text = "0"
        Me.BUILD_MANAGEMENT_DCS_JETS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_MODULE_LABEL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_MODULE_LABEL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.BUILD_MANAGEMENT_MODULE_LABEL_HEADER.Location = New System.Drawing.Point(7, 290)
        Me.BUILD_MANAGEMENT_MODULE_LABEL_HEADER.Name = "BUILD_MANAGEMENT_MODULE_LABEL_HEADER"
        Me.BUILD_MANAGEMENT_MODULE_LABEL_HEADER.Size = New System.Drawing.Size(480, 18)
        Me.BUILD_MANAGEMENT_MODULE_LABEL_HEADER.TabIndex = 2092
        Me.BUILD_MANAGEMENT_MODULE_LABEL_HEADER.Text = "Simulator Installed Module Statistics: (Sizes require Deep Scan Enabled)"
        Me.BUILD_MANAGEMENT_CP_PERCENT.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_CP_PERCENT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_CP_PERCENT.Location = New System.Drawing.Point(285, 220)
        Me.BUILD_MANAGEMENT_CP_PERCENT.Name = "BUILD_MANAGEMENT_CP_PERCENT"
        Me.BUILD_MANAGEMENT_CP_PERCENT.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_CP_PERCENT.TabIndex = 2091
        Me.BUILD_MANAGEMENT_CP_PERCENT.Text = "0.00%"
        Me.BUILD_MANAGEMENT_CP_PERCENT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_TH_PERCENT.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TH_PERCENT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TH_PERCENT.Location = New System.Drawing.Point(285, 200)
        Me.BUILD_MANAGEMENT_TH_PERCENT.Name = "BUILD_MANAGEMENT_TH_PERCENT"
        Me.BUILD_MANAGEMENT_TH_PERCENT.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_TH_PERCENT.TabIndex = 2090
        Me.BUILD_MANAGEMENT_TH_PERCENT.Text = "0.00%"
        Me.BUILD_MANAGEMENT_TH_PERCENT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_TN_PERCENT.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TN_PERCENT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TN_PERCENT.Location = New System.Drawing.Point(285, 180)
        Me.BUILD_MANAGEMENT_TN_PERCENT.Name = "BUILD_MANAGEMENT_TN_PERCENT"
        Me.BUILD_MANAGEMENT_TN_PERCENT.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_TN_PERCENT.TabIndex = 2089
        Me.BUILD_MANAGEMENT_TN_PERCENT.Text = "0.00%"
        Me.BUILD_MANAGEMENT_TN_PERCENT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_AC_PERCENT.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_AC_PERCENT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_AC_PERCENT.Location = New System.Drawing.Point(285, 160)
        Me.BUILD_MANAGEMENT_AC_PERCENT.Name = "BUILD_MANAGEMENT_AC_PERCENT"
        Me.BUILD_MANAGEMENT_AC_PERCENT.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_AC_PERCENT.TabIndex = 2088
        Me.BUILD_MANAGEMENT_AC_PERCENT.Text = "0.00%"
        Me.BUILD_MANAGEMENT_AC_PERCENT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_TOTAL_PERCENT.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TOTAL_PERCENT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TOTAL_PERCENT.Location = New System.Drawing.Point(285, 120)
        Me.BUILD_MANAGEMENT_TOTAL_PERCENT.Name = "BUILD_MANAGEMENT_TOTAL_PERCENT"
        Me.BUILD_MANAGEMENT_TOTAL_PERCENT.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_TOTAL_PERCENT.TabIndex = 2087
        Me.BUILD_MANAGEMENT_TOTAL_PERCENT.Text = "0.00%"
        Me.BUILD_MANAGEMENT_TOTAL_PERCENT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_CORE_PERCENT.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_CORE_PERCENT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_CORE_PERCENT.Location = New System.Drawing.Point(285, 100)
        Me.BUILD_MANAGEMENT_CORE_PERCENT.Name = "BUILD_MANAGEMENT_CORE_PERCENT"
        Me.BUILD_MANAGEMENT_CORE_PERCENT.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_CORE_PERCENT.TabIndex = 2086
        Me.BUILD_MANAGEMENT_CORE_PERCENT.Text = "0.00%"
        Me.BUILD_MANAGEMENT_CORE_PERCENT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.Location = New System.Drawing.Point(185, 260)
        Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.Name = "BUILD_MANAGEMENT_DCS_INSTALL_SIZE"
        Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.TabIndex = 2085
        Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_CP_MODULES_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_CP_MODULES_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_CP_MODULES_SIZE.Location = New System.Drawing.Point(185, 220)
        Me.BUILD_MANAGEMENT_CP_MODULES_SIZE.Name = "BUILD_MANAGEMENT_CP_MODULES_SIZE"
        Me.BUILD_MANAGEMENT_CP_MODULES_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_CP_MODULES_SIZE.TabIndex = 2084
        Me.BUILD_MANAGEMENT_CP_MODULES_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_CP_MODULES_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_TH_MODULES_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TH_MODULES_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TH_MODULES_SIZE.Location = New System.Drawing.Point(185, 200)
        Me.BUILD_MANAGEMENT_TH_MODULES_SIZE.Name = "BUILD_MANAGEMENT_TH_MODULES_SIZE"
        Me.BUILD_MANAGEMENT_TH_MODULES_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_TH_MODULES_SIZE.TabIndex = 2083
        Me.BUILD_MANAGEMENT_TH_MODULES_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_TH_MODULES_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_TN_MODULES_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TN_MODULES_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TN_MODULES_SIZE.Location = New System.Drawing.Point(185, 180)
        Me.BUILD_MANAGEMENT_TN_MODULES_SIZE.Name = "BUILD_MANAGEMENT_TN_MODULES_SIZE"
        Me.BUILD_MANAGEMENT_TN_MODULES_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_TN_MODULES_SIZE.TabIndex = 2082
        Me.BUILD_MANAGEMENT_TN_MODULES_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_TN_MODULES_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_AC_MODULES_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_AC_MODULES_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_AC_MODULES_SIZE.Location = New System.Drawing.Point(185, 160)
        Me.BUILD_MANAGEMENT_AC_MODULES_SIZE.Name = "BUILD_MANAGEMENT_AC_MODULES_SIZE"
        Me.BUILD_MANAGEMENT_AC_MODULES_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_AC_MODULES_SIZE.TabIndex = 2081
        Me.BUILD_MANAGEMENT_AC_MODULES_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_AC_MODULES_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_MODULES_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_MODULES_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_MODULES_SIZE.Location = New System.Drawing.Point(185, 120)
        Me.BUILD_MANAGEMENT_MODULES_SIZE.Name = "BUILD_MANAGEMENT_MODULES_SIZE"
        Me.BUILD_MANAGEMENT_MODULES_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_MODULES_SIZE.TabIndex = 2080
        Me.BUILD_MANAGEMENT_MODULES_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_MODULES_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_CORE_FILES_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_CORE_FILES_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_CORE_FILES_SIZE.Location = New System.Drawing.Point(185, 100)
        Me.BUILD_MANAGEMENT_CORE_FILES_SIZE.Name = "BUILD_MANAGEMENT_CORE_FILES_SIZE"
        Me.BUILD_MANAGEMENT_CORE_FILES_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_CORE_FILES_SIZE.TabIndex = 2079
        Me.BUILD_MANAGEMENT_CORE_FILES_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_CORE_FILES_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.Location = New System.Drawing.Point(185, 80)
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.Name = "BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE"
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.TabIndex = 2078
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_SCAN_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_SCAN_STATUS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_SCAN_STATUS.Location = New System.Drawing.Point(7, 60)
        Me.BUILD_MANAGEMENT_SCAN_STATUS.Name = "BUILD_MANAGEMENT_SCAN_STATUS"
        Me.BUILD_MANAGEMENT_SCAN_STATUS.Size = New System.Drawing.Size(475, 18)
        Me.BUILD_MANAGEMENT_SCAN_STATUS.TabIndex = 2076
        Me.BUILD_MANAGEMENT_SCAN_STATUS.Text = "Status:"
        Me.BUILD_MANAGEMENT_SIM_LABEL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_SIM_LABEL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.BUILD_MANAGEMENT_SIM_LABEL_HEADER.Location = New System.Drawing.Point(7, 6)
        Me.BUILD_MANAGEMENT_SIM_LABEL_HEADER.Name = "BUILD_MANAGEMENT_SIM_LABEL_HEADER"
        Me.BUILD_MANAGEMENT_SIM_LABEL_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.BUILD_MANAGEMENT_SIM_LABEL_HEADER.TabIndex = 2075
        Me.BUILD_MANAGEMENT_SIM_LABEL_HEADER.Text = "Simulator / Core Install Statistics:"
        Me.BUILD_MANAGE_MANAGE_MODULES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BUILD_MANAGE_MANAGE_MODULES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGE_MANAGE_MODULES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGE_MANAGE_MODULES.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BUILD_MANAGE_MANAGE_MODULES.ForeColor = System.Drawing.Color.Black
        Me.BUILD_MANAGE_MANAGE_MODULES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGE_MANAGE_MODULES.Location = New System.Drawing.Point(152, 30)
        Me.BUILD_MANAGE_MANAGE_MODULES.Name = "BUILD_MANAGE_MANAGE_MODULES"
        Me.BUILD_MANAGE_MANAGE_MODULES.Size = New System.Drawing.Size(140, 24)
        Me.BUILD_MANAGE_MANAGE_MODULES.TabIndex = 2028
        Me.BUILD_MANAGE_MANAGE_MODULES.Text = "MANAGE MODULES"
        Me.BUILD_MANAGE_MANAGE_MODULES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGE_MANAGE_MODULES, "Manage Modules")
        Me.BUILD_MANAGE_MANAGE_MODULES.UseVisualStyleBackColor = True
        Me.BUILD_MANAGE_SCAN_DETAILS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BUILD_MANAGE_SCAN_DETAILS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGE_SCAN_DETAILS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGE_SCAN_DETAILS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BUILD_MANAGE_SCAN_DETAILS.ForeColor = System.Drawing.Color.Black
        Me.BUILD_MANAGE_SCAN_DETAILS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGE_SCAN_DETAILS.Location = New System.Drawing.Point(7, 30)
        Me.BUILD_MANAGE_SCAN_DETAILS.Name = "BUILD_MANAGE_SCAN_DETAILS"
        Me.BUILD_MANAGE_SCAN_DETAILS.Size = New System.Drawing.Size(140, 24)
        Me.BUILD_MANAGE_SCAN_DETAILS.TabIndex = 2027
        Me.BUILD_MANAGE_SCAN_DETAILS.Text = "SCAN / CALCULATE"
        Me.BUILD_MANAGE_SCAN_DETAILS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGE_SCAN_DETAILS, "Scans the Sim Folder, Process May Take a Few Moments.")
        Me.BUILD_MANAGE_SCAN_DETAILS.UseVisualStyleBackColor = True
        Me.BUILD_MANAGEMENT_DIVIDER_001.IsDerivedStyle = True
        Me.BUILD_MANAGEMENT_DIVIDER_001.Location = New System.Drawing.Point(275, 104)
        Me.BUILD_MANAGEMENT_DIVIDER_001.Name = "BUILD_MANAGEMENT_DIVIDER_001"
        Me.BUILD_MANAGEMENT_DIVIDER_001.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.BUILD_MANAGEMENT_DIVIDER_001.Size = New System.Drawing.Size(4, 130)
        Me.BUILD_MANAGEMENT_DIVIDER_001.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_MANAGEMENT_DIVIDER_001.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.BUILD_MANAGEMENT_DIVIDER_001.TabIndex = 2025
        Me.BUILD_MANAGEMENT_DIVIDER_001.TabStop = False
        Me.BUILD_MANAGEMENT_DIVIDER_001.ThemeAuthor = "Narwin"
        Me.BUILD_MANAGEMENT_DIVIDER_001.ThemeName = "MetroLight"
        Me.BUILD_MANAGEMENT_DIVIDER_001.Thickness = 1
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.ChartAreas.Add(ChartArea1)
        Legend1.AutoFitMinFontSize = 8
        Legend1.BackColor = System.Drawing.Color.LightGray
        Legend1.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend_BUILD_SIZES"
        Legend1.Title = "Build Statistics"
        Legend1.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends.Add(Legend1)
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Location = New System.Drawing.Point(523, 20)
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Name = "BUILD_MANAGEMENT_BUILD_STATS_CHART"
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Size = New System.Drawing.Size(700, 460)
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.TabIndex = 2074
        Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.TabStop = False
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_BUILD_STATS_CHART, "Build Size By Category")
        Me.BUILD_MANAGEMENT_DCS_DISC_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_DISC_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_DISC_PER.Location = New System.Drawing.Point(325, 470)
        Me.BUILD_MANAGEMENT_DCS_DISC_PER.Name = "BUILD_MANAGEMENT_DCS_DISC_PER"
        Me.BUILD_MANAGEMENT_DCS_DISC_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_DISC_PER.TabIndex = 2126
        Me.BUILD_MANAGEMENT_DCS_DISC_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_DISC_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_CAMP_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_CAMP_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_CAMP_PER.Location = New System.Drawing.Point(325, 450)
        Me.BUILD_MANAGEMENT_DCS_CAMP_PER.Name = "BUILD_MANAGEMENT_DCS_CAMP_PER"
        Me.BUILD_MANAGEMENT_DCS_CAMP_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_CAMP_PER.TabIndex = 2125
        Me.BUILD_MANAGEMENT_DCS_CAMP_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_CAMP_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_TECH_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TECH_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TECH_PER.Location = New System.Drawing.Point(325, 430)
        Me.BUILD_MANAGEMENT_DCS_TECH_PER.Name = "BUILD_MANAGEMENT_DCS_TECH_PER"
        Me.BUILD_MANAGEMENT_DCS_TECH_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_TECH_PER.TabIndex = 2124
        Me.BUILD_MANAGEMENT_DCS_TECH_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_TECH_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_ASST_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_ASST_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_ASST_PER.Location = New System.Drawing.Point(325, 410)
        Me.BUILD_MANAGEMENT_DCS_ASST_PER.Name = "BUILD_MANAGEMENT_DCS_ASST_PER"
        Me.BUILD_MANAGEMENT_DCS_ASST_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_ASST_PER.TabIndex = 2123
        Me.BUILD_MANAGEMENT_DCS_ASST_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_ASST_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_TRRN_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TRRN_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TRRN_PER.Location = New System.Drawing.Point(325, 390)
        Me.BUILD_MANAGEMENT_DCS_TRRN_PER.Name = "BUILD_MANAGEMENT_DCS_TRRN_PER"
        Me.BUILD_MANAGEMENT_DCS_TRRN_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_TRRN_PER.TabIndex = 2122
        Me.BUILD_MANAGEMENT_DCS_TRRN_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_TRRN_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_FCS_JETS_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_FCS_JETS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_FCS_JETS_PER.Location = New System.Drawing.Point(325, 370)
        Me.BUILD_MANAGEMENT_FCS_JETS_PER.Name = "BUILD_MANAGEMENT_FCS_JETS_PER"
        Me.BUILD_MANAGEMENT_FCS_JETS_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_FCS_JETS_PER.TabIndex = 2121
        Me.BUILD_MANAGEMENT_FCS_JETS_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_FCS_JETS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_HELO_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_HELO_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_HELO_PER.Location = New System.Drawing.Point(325, 350)
        Me.BUILD_MANAGEMENT_DCS_HELO_PER.Name = "BUILD_MANAGEMENT_DCS_HELO_PER"
        Me.BUILD_MANAGEMENT_DCS_HELO_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_HELO_PER.TabIndex = 2120
        Me.BUILD_MANAGEMENT_DCS_HELO_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_HELO_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_PROP_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_PROP_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_PROP_PER.Location = New System.Drawing.Point(325, 330)
        Me.BUILD_MANAGEMENT_DCS_PROP_PER.Name = "BUILD_MANAGEMENT_DCS_PROP_PER"
        Me.BUILD_MANAGEMENT_DCS_PROP_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_PROP_PER.TabIndex = 2119
        Me.BUILD_MANAGEMENT_DCS_PROP_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_PROP_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_JETS_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_JETS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_JETS_PER.Location = New System.Drawing.Point(325, 310)
        Me.BUILD_MANAGEMENT_DCS_JETS_PER.Name = "BUILD_MANAGEMENT_DCS_JETS_PER"
        Me.BUILD_MANAGEMENT_DCS_JETS_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_JETS_PER.TabIndex = 2118
        Me.BUILD_MANAGEMENT_DCS_JETS_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_JETS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_UTIL_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_UTIL_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_UTIL_PER.Location = New System.Drawing.Point(325, 490)
        Me.BUILD_MANAGEMENT_DCS_UTIL_PER.Name = "BUILD_MANAGEMENT_DCS_UTIL_PER"
        Me.BUILD_MANAGEMENT_DCS_UTIL_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_UTIL_PER.TabIndex = 2128
        Me.BUILD_MANAGEMENT_DCS_UTIL_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_UTIL_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_DCS_UNLC_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_UNLC_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_UNLC_PER.Location = New System.Drawing.Point(325, 510)
        Me.BUILD_MANAGEMENT_DCS_UNLC_PER.Name = "BUILD_MANAGEMENT_DCS_UNLC_PER"
        Me.BUILD_MANAGEMENT_DCS_UNLC_PER.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_UNLC_PER.TabIndex = 2129
        Me.BUILD_MANAGEMENT_DCS_UNLC_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_DCS_UNLC_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MOD_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_LIV_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TRK_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SCS_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MSN_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_LOG_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MSH_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SHD_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_CFG_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SVC_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_RSC_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_CPN_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TCH_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TRN_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_JET_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MOD_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_LIV_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TRK_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SCS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MSN_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_LOG_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MSH_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SHD_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_CFG_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TTL_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TCV_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_USR_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SVC_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_RSC_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_CPN_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TCH_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TRN_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_JET_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MOD_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_LIV_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_TRK_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SCS_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MSN_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_LOG_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_MSH_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_SHD_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_DESTINATION_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_BACKUP_SG_PATH)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_PROFILE_STATUS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_STATS_CHART)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_SCANSG_DETAILS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_DIVIDER_004)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_SOURCE_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.BUILD_MANAGEMENT_USER_CFG_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Name = "TAB_CONTROL_BUILD_MGMENT_SG"
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Size = New System.Drawing.Size(1229, 617)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.TabIndex = 1
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Text = "User Profile / Saved Games Files"
        Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL.Location = New System.Drawing.Point(0, 440)
        Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL.Name = "BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL"
        Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL.TabIndex = 2204
        Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL.Text = "Global Total Size:"
        Me.BUILD_MANAGEMENT_USER_GLOBAL_TOTAL_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL.Location = New System.Drawing.Point(0, 420)
        Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL.Name = "BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL"
        Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL.TabIndex = 2203
        Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL.Text = "Tacview Profile Total Size:"
        Me.BUILD_MANAGEMENT_USER_TACVIEW_TOTAL_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL.Location = New System.Drawing.Point(0, 400)
        Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL.Name = "BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL"
        Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL.TabIndex = 2202
        Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL.Text = "User Profile Total Size:"
        Me.BUILD_MANAGEMENT_USER_PROFILE_TOTAL_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL.Location = New System.Drawing.Point(0, 380)
        Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL.Name = "BUILD_MANAGEMENT_USER_SERVICES_LABEL"
        Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL.TabIndex = 2201
        Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL.Text = "User Service Modules:"
        Me.BUILD_MANAGEMENT_USER_SERVICES_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL.Location = New System.Drawing.Point(0, 360)
        Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL.Name = "BUILD_MANAGEMENT_USER_RESOURCE_LABEL"
        Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL.TabIndex = 2200
        Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL.Text = "User Resource Modules:"
        Me.BUILD_MANAGEMENT_USER_RESOURCE_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL.Location = New System.Drawing.Point(0, 340)
        Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL.Name = "BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL"
        Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL.TabIndex = 2199
        Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL.Text = "User Campaign Modules:"
        Me.BUILD_MANAGEMENT_USER_CAMPAIGNS_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL.Location = New System.Drawing.Point(0, 320)
        Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL.Name = "BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL"
        Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL.TabIndex = 2198
    End Sub

End Class
