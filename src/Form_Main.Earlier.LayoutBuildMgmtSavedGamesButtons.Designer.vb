Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        '
        'MetroSetLabel_STATS_DCSTOTAL
        '
        Me.MetroSetLabel_STATS_DCSTOTAL.Location = New System.Drawing.Point(166, 200)
        Me.MetroSetLabel_STATS_DCSTOTAL.Name = "MetroSetLabel_STATS_DCSTOTAL"
        Me.MetroSetLabel_STATS_DCSTOTAL.Size = New System.Drawing.Size(96, 18)
        Me.MetroSetLabel_STATS_DCSTOTAL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_DCSTOTAL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_DCSTOTAL.TabIndex = 2003
        Me.MetroSetLabel_STATS_DCSTOTAL.Text = "0.00 GB"
        Me.MetroSetLabel_STATS_DCSTOTAL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_DCSTOTAL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_DCSTOTAL.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_BUILD_MGMENT_SG
        '
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_CONFIG_DEL_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_CONFIG_BACKUP_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_CONFIG_COPY_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.ComboBox_DESTINATION)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.ComboBox_SOURCE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_APPSETTINGS_CFG_SRC)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_APPSETTINGS_DEST)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Chart_USER_STATS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_LIVERIES_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_LIVERIES_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_USER_LIVERIES_PERCENT)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_USER_LIVERIES_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_USER_LIVERIES)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERTV_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERTV_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USER_PROFILE_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USER_MAIN_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERSVC_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERSVC_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERRSC_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERRSC_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERCPN_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERCPN_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERTCH_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERTCH_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERTRN_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERTRN_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERAC_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERAC_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERMODS_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_USERMODS_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_TRACKS_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_TRACKS_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_SCREENSHOTS_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_SCREENSHOTS_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_MISSIONS_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_MISSIONS_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_LOGS_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_LOGS_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_METASHADER_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_SHADERS2_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_FXO_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_SHADERS_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_CONFIG_DEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SG_CONFIG_BU)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SCANSG_BACKUP_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.Button_SCANSG_DETAILS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SCANSG_STATUS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_STATS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetDivider_BUILD_MANAGEMENT_002)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_USERSVCMOD)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_SERVICE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_SERV)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_USERRESRC)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_RESOURCE)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_RESR)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_GLOBALTOTAL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_USERCAMP)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_USERTECH)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_USERTRRN)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_USERAC)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_CAMPAIGN)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_TECH)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_TERRAIN)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_AIRCRAFT)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_CAMP)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_TECH)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_TRRN)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_AIRCRAFT)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_TACVIEW)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_TACVIEW)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_TRACKS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_SCRSHOTS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_MISSION)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_USERMODS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_LOGS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_METASHDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_SHADERS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_PERCENT_CFG)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_LOGS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_LOGS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_TRACKS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_TRACKS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_SCREENSHOTS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_SCREENSHOTS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_MISSIONS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_MISSIONS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_USERMODS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_USERMODS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_METASHADERS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_METASHADERS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_SHADER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_SHADERS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_CFG)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_CONFIG)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_USRPROF_TOT)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SAVEDGAMES_PROFILETOTAL)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SIZE_TOTALS)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Controls.Add(Me.MetroSetLabel_SG_BACKUP_FOLDER)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Name = "TAB_CONTROL_BUILD_MGMENT_SG"
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Size = New System.Drawing.Size(1229, 617)
        Me.TAB_CONTROL_BUILD_MGMENT_SG.TabIndex = 1
        Me.TAB_CONTROL_BUILD_MGMENT_SG.Text = "User Profile / Saved Games Files"
        '
        'Button_CONFIG_DEL_FOLDER
        '
        Me.Button_CONFIG_DEL_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CONFIG_DEL_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CONFIG_DEL_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CONFIG_DEL_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CONFIG_DEL_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.Button_CONFIG_DEL_FOLDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CONFIG_DEL_FOLDER.Location = New System.Drawing.Point(311, 555)
        Me.Button_CONFIG_DEL_FOLDER.Name = "Button_CONFIG_DEL_FOLDER"
        Me.Button_CONFIG_DEL_FOLDER.Size = New System.Drawing.Size(78, 24)
        Me.Button_CONFIG_DEL_FOLDER.TabIndex = 2145
        Me.Button_CONFIG_DEL_FOLDER.Text = "Delete"
        Me.Button_CONFIG_DEL_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_CONFIG_DEL_FOLDER, "Delete /Config/ Folder")
        Me.Button_CONFIG_DEL_FOLDER.UseCompatibleTextRendering = True
        Me.Button_CONFIG_DEL_FOLDER.UseVisualStyleBackColor = True
        '
        'Button_CONFIG_BACKUP_FOLDER
        '
        Me.Button_CONFIG_BACKUP_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CONFIG_BACKUP_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CONFIG_BACKUP_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CONFIG_BACKUP_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CONFIG_BACKUP_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.Button_CONFIG_BACKUP_FOLDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CONFIG_BACKUP_FOLDER.Location = New System.Drawing.Point(228, 555)
        Me.Button_CONFIG_BACKUP_FOLDER.Name = "Button_CONFIG_BACKUP_FOLDER"
        Me.Button_CONFIG_BACKUP_FOLDER.Size = New System.Drawing.Size(78, 24)
        Me.Button_CONFIG_BACKUP_FOLDER.TabIndex = 2144
        Me.Button_CONFIG_BACKUP_FOLDER.Text = "Backup"
        Me.Button_CONFIG_BACKUP_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_CONFIG_BACKUP_FOLDER, "Backup /Config/ Folder (Makes a copy w/ date-time stamp)")
        Me.Button_CONFIG_BACKUP_FOLDER.UseCompatibleTextRendering = True
        Me.Button_CONFIG_BACKUP_FOLDER.UseVisualStyleBackColor = True
        '
        'Button_CONFIG_COPY_FOLDER
        '
        Me.Button_CONFIG_COPY_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CONFIG_COPY_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CONFIG_COPY_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CONFIG_COPY_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_CONFIG_COPY_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.Button_CONFIG_COPY_FOLDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_CONFIG_COPY_FOLDER.Location = New System.Drawing.Point(145, 555)
        Me.Button_CONFIG_COPY_FOLDER.Name = "Button_CONFIG_COPY_FOLDER"
        Me.Button_CONFIG_COPY_FOLDER.Size = New System.Drawing.Size(78, 24)
        Me.Button_CONFIG_COPY_FOLDER.TabIndex = 2143
        Me.Button_CONFIG_COPY_FOLDER.Text = "Copy"
        Me.Button_CONFIG_COPY_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_CONFIG_COPY_FOLDER, "Copy the /Config/ Folder from Source to Destination")
        Me.Button_CONFIG_COPY_FOLDER.UseCompatibleTextRendering = True
        Me.Button_CONFIG_COPY_FOLDER.UseVisualStyleBackColor = True
        '
        'ComboBox_DESTINATION
        '
        Me.ComboBox_DESTINATION.AllowDrop = True
        Me.ComboBox_DESTINATION.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ComboBox_DESTINATION.BackColor = System.Drawing.Color.Transparent
        Me.ComboBox_DESTINATION.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ComboBox_DESTINATION.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ComboBox_DESTINATION.CausesValidation = False
        Me.ComboBox_DESTINATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_DESTINATION.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ComboBox_DESTINATION.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.ComboBox_DESTINATION.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ComboBox_DESTINATION.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_DESTINATION.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_DESTINATION.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox_DESTINATION.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.ComboBox_DESTINATION.FormattingEnabled = True
        Me.ComboBox_DESTINATION.IsDerivedStyle = True
        Me.ComboBox_DESTINATION.ItemHeight = 20
        Me.ComboBox_DESTINATION.Items.AddRange(New Object() {"DEFAULT", "480P", "720P", "1080P", "1440P", "2160P"})
        Me.ComboBox_DESTINATION.Location = New System.Drawing.Point(145, 524)
        Me.ComboBox_DESTINATION.Name = "ComboBox_DESTINATION"
        Me.ComboBox_DESTINATION.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ComboBox_DESTINATION.SelectedItemForeColor = System.Drawing.Color.White
        Me.ComboBox_DESTINATION.Size = New System.Drawing.Size(309, 26)
        Me.ComboBox_DESTINATION.Style = MetroSet_UI.Enums.Style.Light
        Me.ComboBox_DESTINATION.StyleManager = Me.StyleManager1
        Me.ComboBox_DESTINATION.TabIndex = 2142
        Me.ComboBox_DESTINATION.ThemeAuthor = "Narwin"
        Me.ComboBox_DESTINATION.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.ComboBox_DESTINATION, "Your Destination /Config/ Folder")
        '
        'ComboBox_SOURCE
        '
        Me.ComboBox_SOURCE.AllowDrop = True
        Me.ComboBox_SOURCE.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ComboBox_SOURCE.BackColor = System.Drawing.Color.Transparent
        Me.ComboBox_SOURCE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ComboBox_SOURCE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ComboBox_SOURCE.CausesValidation = False
        Me.ComboBox_SOURCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_SOURCE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ComboBox_SOURCE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.ComboBox_SOURCE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ComboBox_SOURCE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_SOURCE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_SOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox_SOURCE.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.ComboBox_SOURCE.FormattingEnabled = True
        Me.ComboBox_SOURCE.IsDerivedStyle = True
        Me.ComboBox_SOURCE.ItemHeight = 20
        Me.ComboBox_SOURCE.Items.AddRange(New Object() {"DEFAULT", "480P", "720P", "1080P", "1440P", "2160P"})
        Me.ComboBox_SOURCE.Location = New System.Drawing.Point(145, 495)
        Me.ComboBox_SOURCE.Name = "ComboBox_SOURCE"
        Me.ComboBox_SOURCE.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ComboBox_SOURCE.SelectedItemForeColor = System.Drawing.Color.White
        Me.ComboBox_SOURCE.Size = New System.Drawing.Size(309, 26)
        Me.ComboBox_SOURCE.Style = MetroSet_UI.Enums.Style.Light
        Me.ComboBox_SOURCE.StyleManager = Me.StyleManager1
        Me.ComboBox_SOURCE.TabIndex = 2141
        Me.ComboBox_SOURCE.ThemeAuthor = "Narwin"
        Me.ComboBox_SOURCE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.ComboBox_SOURCE, "Your Source /Config/ Folder")
        '
        'MetroSetLabel_APPSETTINGS_CFG_FOLDER
        '
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.IsDerivedStyle = True
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.Location = New System.Drawing.Point(0, 476)
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.Name = "MetroSetLabel_APPSETTINGS_CFG_FOLDER"
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.Size = New System.Drawing.Size(279, 18)
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.TabIndex = 2138
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.Text = "Manage Config Folders"
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APPSETTINGS_CFG_FOLDER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_CFG_SRC
        '
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.IsDerivedStyle = True
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.Location = New System.Drawing.Point(10, 499)
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.Name = "MetroSetLabel_APPSETTINGS_CFG_SRC"
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.Size = New System.Drawing.Size(329, 18)
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.TabIndex = 2139
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.Text = "Source Folder:"
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APPSETTINGS_CFG_SRC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APPSETTINGS_DEST
        '
        Me.MetroSetLabel_APPSETTINGS_DEST.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_APPSETTINGS_DEST.IsDerivedStyle = True
        Me.MetroSetLabel_APPSETTINGS_DEST.Location = New System.Drawing.Point(10, 528)
        Me.MetroSetLabel_APPSETTINGS_DEST.Name = "MetroSetLabel_APPSETTINGS_DEST"
        Me.MetroSetLabel_APPSETTINGS_DEST.Size = New System.Drawing.Size(329, 18)
        Me.MetroSetLabel_APPSETTINGS_DEST.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APPSETTINGS_DEST.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APPSETTINGS_DEST.TabIndex = 2140
        Me.MetroSetLabel_APPSETTINGS_DEST.Text = "Destination Folder:"
        Me.MetroSetLabel_APPSETTINGS_DEST.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_APPSETTINGS_DEST.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APPSETTINGS_DEST.ThemeName = "MetroLight"
        '
        'Chart_USER_STATS
        '
        Me.Chart_USER_STATS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Chart_USER_STATS.BackColor = System.Drawing.Color.Transparent
        Me.Chart_USER_STATS.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.Name = "ChartArea1"
        Me.Chart_USER_STATS.ChartAreas.Add(ChartArea2)
        Legend2.AutoFitMinFontSize = 8
        Legend2.BackColor = System.Drawing.Color.LightGray
        Legend2.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend2.IsTextAutoFit = False
        Legend2.Name = "Legend_USER_SIZES"
        Legend2.Title = "User Profile Statistics"
        Legend2.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart_USER_STATS.Legends.Add(Legend2)
        Me.Chart_USER_STATS.Location = New System.Drawing.Point(523, 20)
        Me.Chart_USER_STATS.Name = "Chart_USER_STATS"
        Me.Chart_USER_STATS.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.Chart_USER_STATS.Size = New System.Drawing.Size(700, 460)
        Me.Chart_USER_STATS.TabIndex = 2137
        Me.Chart_USER_STATS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Chart_USER_STATS, "Build Size By Category")
        '
        'Button_SG_LIVERIES_DEL
        '
        Me.Button_SG_LIVERIES_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_LIVERIES_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_LIVERIES_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_LIVERIES_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_LIVERIES_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_LIVERIES_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_LIVERIES_DEL.Location = New System.Drawing.Point(413, 240)
        Me.Button_SG_LIVERIES_DEL.Name = "Button_SG_LIVERIES_DEL"
        Me.Button_SG_LIVERIES_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_LIVERIES_DEL.TabIndex = 2136
        Me.Button_SG_LIVERIES_DEL.Text = "Delete"
        Me.Button_SG_LIVERIES_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_LIVERIES_DEL, "Send folder to the recycle bin")
        Me.Button_SG_LIVERIES_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_LIVERIES_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_LIVERIES_BU
        '
        Me.Button_SG_LIVERIES_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_LIVERIES_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_LIVERIES_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_LIVERIES_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_LIVERIES_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_LIVERIES_BU.Location = New System.Drawing.Point(333, 240)
        Me.Button_SG_LIVERIES_BU.Name = "Button_SG_LIVERIES_BU"
        Me.Button_SG_LIVERIES_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_LIVERIES_BU.TabIndex = 2135
        Me.Button_SG_LIVERIES_BU.Text = "Backup"
        Me.Button_SG_LIVERIES_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_LIVERIES_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_LIVERIES_BU.UseCompatibleTextRendering = True
        Me.Button_SG_LIVERIES_BU.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_USER_LIVERIES_PERCENT
        '
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.IsDerivedStyle = True
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.Location = New System.Drawing.Point(256, 240)
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.Name = "MetroSetLabel_USER_LIVERIES_PERCENT"
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.Size = New System.Drawing.Size(61, 18)
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.TabIndex = 2134
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.Text = "0.00%"
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_LIVERIES_PERCENT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_LIVERIES_SIZE
        '
        Me.MetroSetLabel_USER_LIVERIES_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_LIVERIES_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_USER_LIVERIES_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_LIVERIES_SIZE.Location = New System.Drawing.Point(174, 240)
        Me.MetroSetLabel_USER_LIVERIES_SIZE.Name = "MetroSetLabel_USER_LIVERIES_SIZE"
        Me.MetroSetLabel_USER_LIVERIES_SIZE.Size = New System.Drawing.Size(77, 18)
        Me.MetroSetLabel_USER_LIVERIES_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_LIVERIES_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_LIVERIES_SIZE.TabIndex = 2133
        Me.MetroSetLabel_USER_LIVERIES_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_USER_LIVERIES_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_USER_LIVERIES_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_LIVERIES_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_LIVERIES
        '
        Me.MetroSetLabel_USER_LIVERIES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_LIVERIES.IsDerivedStyle = True
        Me.MetroSetLabel_USER_LIVERIES.Location = New System.Drawing.Point(36, 240)
        Me.MetroSetLabel_USER_LIVERIES.Name = "MetroSetLabel_USER_LIVERIES"
        Me.MetroSetLabel_USER_LIVERIES.Size = New System.Drawing.Size(141, 18)
        Me.MetroSetLabel_USER_LIVERIES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_LIVERIES.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_LIVERIES.TabIndex = 2132
        Me.MetroSetLabel_USER_LIVERIES.Text = "User Liveries Folder:"
        Me.MetroSetLabel_USER_LIVERIES.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_USER_LIVERIES.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_LIVERIES.ThemeName = "MetroLight"
        '
        'Button_SG_USERTV_DEL
        '
        Me.Button_SG_USERTV_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERTV_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERTV_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERTV_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERTV_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERTV_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USERTV_DEL.Location = New System.Drawing.Point(413, 429)
        Me.Button_SG_USERTV_DEL.Name = "Button_SG_USERTV_DEL"
        Me.Button_SG_USERTV_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERTV_DEL.TabIndex = 2131
        Me.Button_SG_USERTV_DEL.Text = "Delete"
        Me.Button_SG_USERTV_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERTV_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USERTV_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USERTV_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USERTV_BU
        '
        Me.Button_SG_USERTV_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERTV_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERTV_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERTV_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERTV_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERTV_BU.Location = New System.Drawing.Point(333, 429)
        Me.Button_SG_USERTV_BU.Name = "Button_SG_USERTV_BU"
        Me.Button_SG_USERTV_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERTV_BU.TabIndex = 2130
        Me.Button_SG_USERTV_BU.Text = "Backup"
        Me.Button_SG_USERTV_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERTV_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USERTV_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USERTV_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_USER_PROFILE_DEL
        '
        Me.Button_SG_USER_PROFILE_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USER_PROFILE_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USER_PROFILE_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USER_PROFILE_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USER_PROFILE_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USER_PROFILE_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USER_PROFILE_DEL.Location = New System.Drawing.Point(413, 408)
        Me.Button_SG_USER_PROFILE_DEL.Name = "Button_SG_USER_PROFILE_DEL"
        Me.Button_SG_USER_PROFILE_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USER_PROFILE_DEL.TabIndex = 2129
        Me.Button_SG_USER_PROFILE_DEL.Text = "Delete"
        Me.Button_SG_USER_PROFILE_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USER_PROFILE_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USER_PROFILE_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USER_PROFILE_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USER_MAIN_BU
        '
        Me.Button_SG_USER_MAIN_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USER_MAIN_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USER_MAIN_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USER_MAIN_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USER_MAIN_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USER_MAIN_BU.Location = New System.Drawing.Point(333, 408)
        Me.Button_SG_USER_MAIN_BU.Name = "Button_SG_USER_MAIN_BU"
        Me.Button_SG_USER_MAIN_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USER_MAIN_BU.TabIndex = 2128
        Me.Button_SG_USER_MAIN_BU.Text = "Backup"
        Me.Button_SG_USER_MAIN_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USER_MAIN_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USER_MAIN_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USER_MAIN_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_USERSVC_DEL
        '
        Me.Button_SG_USERSVC_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERSVC_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERSVC_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERSVC_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERSVC_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERSVC_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USERSVC_DEL.Location = New System.Drawing.Point(413, 387)
        Me.Button_SG_USERSVC_DEL.Name = "Button_SG_USERSVC_DEL"
        Me.Button_SG_USERSVC_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERSVC_DEL.TabIndex = 2127
        Me.Button_SG_USERSVC_DEL.Text = "Delete"
        Me.Button_SG_USERSVC_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERSVC_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USERSVC_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USERSVC_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USERSVC_BU
        '
        Me.Button_SG_USERSVC_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERSVC_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERSVC_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERSVC_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERSVC_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERSVC_BU.Location = New System.Drawing.Point(333, 387)
        Me.Button_SG_USERSVC_BU.Name = "Button_SG_USERSVC_BU"
        Me.Button_SG_USERSVC_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERSVC_BU.TabIndex = 2126
        Me.Button_SG_USERSVC_BU.Text = "Backup"
        Me.Button_SG_USERSVC_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERSVC_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USERSVC_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USERSVC_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_USERRSC_DEL
        '
        Me.Button_SG_USERRSC_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERRSC_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERRSC_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERRSC_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERRSC_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERRSC_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USERRSC_DEL.Location = New System.Drawing.Point(413, 366)
        Me.Button_SG_USERRSC_DEL.Name = "Button_SG_USERRSC_DEL"
        Me.Button_SG_USERRSC_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERRSC_DEL.TabIndex = 2125
        Me.Button_SG_USERRSC_DEL.Text = "Delete"
        Me.Button_SG_USERRSC_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERRSC_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USERRSC_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USERRSC_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USERRSC_BU
        '
        Me.Button_SG_USERRSC_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERRSC_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERRSC_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERRSC_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERRSC_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERRSC_BU.Location = New System.Drawing.Point(333, 366)
        Me.Button_SG_USERRSC_BU.Name = "Button_SG_USERRSC_BU"
        Me.Button_SG_USERRSC_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERRSC_BU.TabIndex = 2124
        Me.Button_SG_USERRSC_BU.Text = "Backup"
        Me.Button_SG_USERRSC_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERRSC_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USERRSC_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USERRSC_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_USERCPN_DEL
        '
        Me.Button_SG_USERCPN_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERCPN_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERCPN_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERCPN_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERCPN_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERCPN_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USERCPN_DEL.Location = New System.Drawing.Point(413, 345)
        Me.Button_SG_USERCPN_DEL.Name = "Button_SG_USERCPN_DEL"
        Me.Button_SG_USERCPN_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERCPN_DEL.TabIndex = 2123
        Me.Button_SG_USERCPN_DEL.Text = "Delete"
        Me.Button_SG_USERCPN_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERCPN_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USERCPN_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USERCPN_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USERCPN_BU
        '
        Me.Button_SG_USERCPN_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERCPN_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERCPN_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERCPN_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERCPN_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERCPN_BU.Location = New System.Drawing.Point(333, 345)
        Me.Button_SG_USERCPN_BU.Name = "Button_SG_USERCPN_BU"
        Me.Button_SG_USERCPN_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERCPN_BU.TabIndex = 2122
        Me.Button_SG_USERCPN_BU.Text = "Backup"
        Me.Button_SG_USERCPN_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERCPN_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USERCPN_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USERCPN_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_USERTCH_DEL
        '
        Me.Button_SG_USERTCH_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERTCH_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERTCH_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERTCH_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERTCH_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERTCH_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USERTCH_DEL.Location = New System.Drawing.Point(413, 324)
        Me.Button_SG_USERTCH_DEL.Name = "Button_SG_USERTCH_DEL"
        Me.Button_SG_USERTCH_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERTCH_DEL.TabIndex = 2121
        Me.Button_SG_USERTCH_DEL.Text = "Delete"
        Me.Button_SG_USERTCH_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERTCH_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USERTCH_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USERTCH_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USERTCH_BU
        '
        Me.Button_SG_USERTCH_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERTCH_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERTCH_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERTCH_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERTCH_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERTCH_BU.Location = New System.Drawing.Point(333, 324)
        Me.Button_SG_USERTCH_BU.Name = "Button_SG_USERTCH_BU"
        Me.Button_SG_USERTCH_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERTCH_BU.TabIndex = 2120
        Me.Button_SG_USERTCH_BU.Text = "Backup"
        Me.Button_SG_USERTCH_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERTCH_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USERTCH_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USERTCH_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_USERTRN_DEL
        '
        Me.Button_SG_USERTRN_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERTRN_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERTRN_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERTRN_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERTRN_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERTRN_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USERTRN_DEL.Location = New System.Drawing.Point(413, 303)
        Me.Button_SG_USERTRN_DEL.Name = "Button_SG_USERTRN_DEL"
        Me.Button_SG_USERTRN_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERTRN_DEL.TabIndex = 2119
        Me.Button_SG_USERTRN_DEL.Text = "Delete"
        Me.Button_SG_USERTRN_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERTRN_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USERTRN_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USERTRN_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USERTRN_BU
        '
        Me.Button_SG_USERTRN_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERTRN_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERTRN_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERTRN_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERTRN_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERTRN_BU.Location = New System.Drawing.Point(333, 303)
        Me.Button_SG_USERTRN_BU.Name = "Button_SG_USERTRN_BU"
        Me.Button_SG_USERTRN_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERTRN_BU.TabIndex = 2118
        Me.Button_SG_USERTRN_BU.Text = "Backup"
        Me.Button_SG_USERTRN_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERTRN_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USERTRN_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USERTRN_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_USERAC_DEL
        '
        Me.Button_SG_USERAC_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERAC_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERAC_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERAC_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERAC_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERAC_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USERAC_DEL.Location = New System.Drawing.Point(413, 282)
        Me.Button_SG_USERAC_DEL.Name = "Button_SG_USERAC_DEL"
        Me.Button_SG_USERAC_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERAC_DEL.TabIndex = 2117
        Me.Button_SG_USERAC_DEL.Text = "Delete"
        Me.Button_SG_USERAC_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERAC_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USERAC_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USERAC_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USERAC_BU
        '
        Me.Button_SG_USERAC_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERAC_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERAC_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERAC_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERAC_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERAC_BU.Location = New System.Drawing.Point(333, 282)
        Me.Button_SG_USERAC_BU.Name = "Button_SG_USERAC_BU"
        Me.Button_SG_USERAC_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERAC_BU.TabIndex = 2116
        Me.Button_SG_USERAC_BU.Text = "Backup"
        Me.Button_SG_USERAC_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERAC_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USERAC_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USERAC_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_USERMODS_DEL
        '
        Me.Button_SG_USERMODS_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERMODS_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERMODS_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERMODS_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERMODS_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERMODS_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_USERMODS_DEL.Location = New System.Drawing.Point(413, 261)
        Me.Button_SG_USERMODS_DEL.Name = "Button_SG_USERMODS_DEL"
        Me.Button_SG_USERMODS_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERMODS_DEL.TabIndex = 2115
        Me.Button_SG_USERMODS_DEL.Text = "Delete"
        Me.Button_SG_USERMODS_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERMODS_DEL, "Send folder to the recycle bin")
        Me.Button_SG_USERMODS_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_USERMODS_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_USERMODS_BU
        '
        Me.Button_SG_USERMODS_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_USERMODS_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_USERMODS_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_USERMODS_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_USERMODS_BU.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_USERMODS_BU.Location = New System.Drawing.Point(333, 261)
        Me.Button_SG_USERMODS_BU.Name = "Button_SG_USERMODS_BU"
        Me.Button_SG_USERMODS_BU.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_USERMODS_BU.TabIndex = 2114
        Me.Button_SG_USERMODS_BU.Text = "Backup"
        Me.Button_SG_USERMODS_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_USERMODS_BU, "Make a copy of the folder in the Backup Folder")
        Me.Button_SG_USERMODS_BU.UseCompatibleTextRendering = True
        Me.Button_SG_USERMODS_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_TRACKS_DEL
        '
        Me.Button_SG_TRACKS_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_TRACKS_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_TRACKS_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_TRACKS_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_TRACKS_DEL.ForeColor = System.Drawing.Color.Black
        Me.Button_SG_TRACKS_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SG_TRACKS_DEL.Location = New System.Drawing.Point(413, 219)
        Me.Button_SG_TRACKS_DEL.Name = "Button_SG_TRACKS_DEL"
        Me.Button_SG_TRACKS_DEL.Size = New System.Drawing.Size(75, 20)
        Me.Button_SG_TRACKS_DEL.TabIndex = 2113
        Me.Button_SG_TRACKS_DEL.Text = "Delete"
        Me.Button_SG_TRACKS_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SG_TRACKS_DEL, "Send folder to the recycle bin")
        Me.Button_SG_TRACKS_DEL.UseCompatibleTextRendering = True
        Me.Button_SG_TRACKS_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_TRACKS_BU
        '
        Me.Button_SG_TRACKS_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SG_TRACKS_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SG_TRACKS_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SG_TRACKS_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SG_TRACKS_BU.ForeColor = System.Drawing.Color.Black

    End Sub

End Class
