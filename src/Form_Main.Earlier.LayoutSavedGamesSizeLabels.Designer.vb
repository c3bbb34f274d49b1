Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough>
    Private Sub InitializeComponentPart10()
        Button_SG_TRACKS_BU.Location = New System.Drawing.Point(333, 219)
        Button_SG_TRACKS_BU.Name = "Button_SG_TRACKS_BU"
        Button_SG_TRACKS_BU.Size = New System.Drawing.Size(75, 20)
        Button_SG_TRACKS_BU.TabIndex = 2112
        Button_SG_TRACKS_BU.Text = "Backup"
        Button_SG_TRACKS_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_TRACKS_BU, "Make a copy of the folder in the Backup Folder")
        Button_SG_TRACKS_BU.UseCompatibleTextRendering = True
        Button_SG_TRACKS_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_SCREENSHOTS_DEL
        '
        Button_SG_SCREENSHOTS_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_SCREENSHOTS_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_SCREENSHOTS_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_SCREENSHOTS_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_SCREENSHOTS_DEL.ForeColor = System.Drawing.Color.Black
        Button_SG_SCREENSHOTS_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SG_SCREENSHOTS_DEL.Location = New System.Drawing.Point(413, 198)
        Button_SG_SCREENSHOTS_DEL.Name = "Button_SG_SCREENSHOTS_DEL"
        Button_SG_SCREENSHOTS_DEL.Size = New System.Drawing.Size(75, 20)
        Button_SG_SCREENSHOTS_DEL.TabIndex = 2111
        Button_SG_SCREENSHOTS_DEL.Text = "Delete"
        Button_SG_SCREENSHOTS_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_SCREENSHOTS_DEL, "Send folder to the recycle bin")
        Button_SG_SCREENSHOTS_DEL.UseCompatibleTextRendering = True
        Button_SG_SCREENSHOTS_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_SCREENSHOTS_BU
        '
        Button_SG_SCREENSHOTS_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_SCREENSHOTS_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_SCREENSHOTS_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_SCREENSHOTS_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_SCREENSHOTS_BU.ForeColor = System.Drawing.Color.Black
        Button_SG_SCREENSHOTS_BU.Location = New System.Drawing.Point(333, 198)
        Button_SG_SCREENSHOTS_BU.Name = "Button_SG_SCREENSHOTS_BU"
        Button_SG_SCREENSHOTS_BU.Size = New System.Drawing.Size(75, 20)
        Button_SG_SCREENSHOTS_BU.TabIndex = 2110
        Button_SG_SCREENSHOTS_BU.Text = "Backup"
        Button_SG_SCREENSHOTS_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_SCREENSHOTS_BU, "Make a copy of the folder in the Backup Folder")
        Button_SG_SCREENSHOTS_BU.UseCompatibleTextRendering = True
        Button_SG_SCREENSHOTS_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_MISSIONS_DEL
        '
        Button_SG_MISSIONS_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_MISSIONS_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_MISSIONS_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_MISSIONS_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_MISSIONS_DEL.ForeColor = System.Drawing.Color.Black
        Button_SG_MISSIONS_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SG_MISSIONS_DEL.Location = New System.Drawing.Point(413, 177)
        Button_SG_MISSIONS_DEL.Name = "Button_SG_MISSIONS_DEL"
        Button_SG_MISSIONS_DEL.Size = New System.Drawing.Size(75, 20)
        Button_SG_MISSIONS_DEL.TabIndex = 2109
        Button_SG_MISSIONS_DEL.Text = "Delete"
        Button_SG_MISSIONS_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_MISSIONS_DEL, "Send folder to the recycle bin")
        Button_SG_MISSIONS_DEL.UseCompatibleTextRendering = True
        Button_SG_MISSIONS_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_MISSIONS_BU
        '
        Button_SG_MISSIONS_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_MISSIONS_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_MISSIONS_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_MISSIONS_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_MISSIONS_BU.ForeColor = System.Drawing.Color.Black
        Button_SG_MISSIONS_BU.Location = New System.Drawing.Point(333, 177)
        Button_SG_MISSIONS_BU.Name = "Button_SG_MISSIONS_BU"
        Button_SG_MISSIONS_BU.Size = New System.Drawing.Size(75, 20)
        Button_SG_MISSIONS_BU.TabIndex = 2108
        Button_SG_MISSIONS_BU.Text = "Backup"
        Button_SG_MISSIONS_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_MISSIONS_BU, "Make a copy of the folder in the Backup Folder")
        Button_SG_MISSIONS_BU.UseCompatibleTextRendering = True
        Button_SG_MISSIONS_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_LOGS_DEL
        '
        Button_SG_LOGS_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_LOGS_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_LOGS_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_LOGS_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_LOGS_DEL.ForeColor = System.Drawing.Color.Black
        Button_SG_LOGS_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SG_LOGS_DEL.Location = New System.Drawing.Point(413, 156)
        Button_SG_LOGS_DEL.Name = "Button_SG_LOGS_DEL"
        Button_SG_LOGS_DEL.Size = New System.Drawing.Size(75, 20)
        Button_SG_LOGS_DEL.TabIndex = 2107
        Button_SG_LOGS_DEL.Text = "Delete"
        Button_SG_LOGS_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_LOGS_DEL, "Send folder to the recycle bin")
        Button_SG_LOGS_DEL.UseCompatibleTextRendering = True
        Button_SG_LOGS_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_LOGS_BU
        '
        Button_SG_LOGS_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_LOGS_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_LOGS_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_LOGS_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_LOGS_BU.ForeColor = System.Drawing.Color.Black
        Button_SG_LOGS_BU.Location = New System.Drawing.Point(333, 156)
        Button_SG_LOGS_BU.Name = "Button_SG_LOGS_BU"
        Button_SG_LOGS_BU.Size = New System.Drawing.Size(75, 20)
        Button_SG_LOGS_BU.TabIndex = 2106
        Button_SG_LOGS_BU.Text = "Backup"
        Button_SG_LOGS_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_LOGS_BU, "Make a copy of the folder in the Backup Folder")
        Button_SG_LOGS_BU.UseCompatibleTextRendering = True
        Button_SG_LOGS_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_METASHADER_DEL
        '
        Button_SG_METASHADER_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_METASHADER_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_METASHADER_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_METASHADER_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_METASHADER_DEL.ForeColor = System.Drawing.Color.Black
        Button_SG_METASHADER_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SG_METASHADER_DEL.Location = New System.Drawing.Point(413, 135)
        Button_SG_METASHADER_DEL.Name = "Button_SG_METASHADER_DEL"
        Button_SG_METASHADER_DEL.Size = New System.Drawing.Size(75, 20)
        Button_SG_METASHADER_DEL.TabIndex = 2105
        Button_SG_METASHADER_DEL.Text = "Delete"
        Button_SG_METASHADER_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_METASHADER_DEL, "Send folder to the recycle bin")
        Button_SG_METASHADER_DEL.UseCompatibleTextRendering = True
        Button_SG_METASHADER_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_SHADERS2_BU
        '
        Button_SG_SHADERS2_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_SHADERS2_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_SHADERS2_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_SHADERS2_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_SHADERS2_BU.ForeColor = System.Drawing.Color.Black
        Button_SG_SHADERS2_BU.Location = New System.Drawing.Point(333, 135)
        Button_SG_SHADERS2_BU.Name = "Button_SG_SHADERS2_BU"
        Button_SG_SHADERS2_BU.Size = New System.Drawing.Size(75, 20)
        Button_SG_SHADERS2_BU.TabIndex = 2104
        Button_SG_SHADERS2_BU.Text = "Backup"
        Button_SG_SHADERS2_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_SHADERS2_BU, "Make a copy of the folder in the Backup Folder")
        Button_SG_SHADERS2_BU.UseCompatibleTextRendering = True
        Button_SG_SHADERS2_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_FXO_DEL
        '
        Button_SG_FXO_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_FXO_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_FXO_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_FXO_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_FXO_DEL.ForeColor = System.Drawing.Color.Black
        Button_SG_FXO_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SG_FXO_DEL.Location = New System.Drawing.Point(413, 114)
        Button_SG_FXO_DEL.Name = "Button_SG_FXO_DEL"
        Button_SG_FXO_DEL.Size = New System.Drawing.Size(75, 20)
        Button_SG_FXO_DEL.TabIndex = 2103
        Button_SG_FXO_DEL.Text = "Delete"
        Button_SG_FXO_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_FXO_DEL, "Send folder to the recycle bin")
        Button_SG_FXO_DEL.UseCompatibleTextRendering = True
        Button_SG_FXO_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_SHADERS_BU
        '
        Button_SG_SHADERS_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_SHADERS_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_SHADERS_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_SHADERS_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_SHADERS_BU.ForeColor = System.Drawing.Color.Black
        Button_SG_SHADERS_BU.Location = New System.Drawing.Point(333, 114)
        Button_SG_SHADERS_BU.Name = "Button_SG_SHADERS_BU"
        Button_SG_SHADERS_BU.Size = New System.Drawing.Size(75, 20)
        Button_SG_SHADERS_BU.TabIndex = 2102
        Button_SG_SHADERS_BU.Text = "Backup"
        Button_SG_SHADERS_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_SHADERS_BU, "Make a copy of the folder in the Backup Folder")
        Button_SG_SHADERS_BU.UseCompatibleTextRendering = True
        Button_SG_SHADERS_BU.UseVisualStyleBackColor = True
        '
        'Button_SG_CONFIG_DEL
        '
        Button_SG_CONFIG_DEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_CONFIG_DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_CONFIG_DEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_CONFIG_DEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_CONFIG_DEL.ForeColor = System.Drawing.Color.Black
        Button_SG_CONFIG_DEL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SG_CONFIG_DEL.Location = New System.Drawing.Point(413, 93)
        Button_SG_CONFIG_DEL.Name = "Button_SG_CONFIG_DEL"
        Button_SG_CONFIG_DEL.Size = New System.Drawing.Size(75, 20)
        Button_SG_CONFIG_DEL.TabIndex = 2101
        Button_SG_CONFIG_DEL.Text = "Delete"
        Button_SG_CONFIG_DEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_CONFIG_DEL, "Send folder to the recycle bin")
        Button_SG_CONFIG_DEL.UseCompatibleTextRendering = True
        Button_SG_CONFIG_DEL.UseVisualStyleBackColor = True
        '
        'Button_SG_CONFIG_BU
        '
        Button_SG_CONFIG_BU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SG_CONFIG_BU.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SG_CONFIG_BU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SG_CONFIG_BU.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SG_CONFIG_BU.ForeColor = System.Drawing.Color.Black
        Button_SG_CONFIG_BU.Location = New System.Drawing.Point(333, 93)
        Button_SG_CONFIG_BU.Name = "Button_SG_CONFIG_BU"
        Button_SG_CONFIG_BU.Size = New System.Drawing.Size(75, 20)
        Button_SG_CONFIG_BU.TabIndex = 2100
        Button_SG_CONFIG_BU.Text = "Backup"
        Button_SG_CONFIG_BU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SG_CONFIG_BU, "Make a copy of the folder in the Backup Folder")
        Button_SG_CONFIG_BU.UseCompatibleTextRendering = True
        Button_SG_CONFIG_BU.UseVisualStyleBackColor = True
        '
        'Button_SCANSG_BACKUP_FOLDER
        '
        Button_SCANSG_BACKUP_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SCANSG_BACKUP_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SCANSG_BACKUP_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SCANSG_BACKUP_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SCANSG_BACKUP_FOLDER.ForeColor = System.Drawing.Color.Black
        Button_SCANSG_BACKUP_FOLDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SCANSG_BACKUP_FOLDER.Location = New System.Drawing.Point(152, 23)
        Button_SCANSG_BACKUP_FOLDER.Name = "Button_SCANSG_BACKUP_FOLDER"
        Button_SCANSG_BACKUP_FOLDER.Size = New System.Drawing.Size(140, 24)
        Button_SCANSG_BACKUP_FOLDER.TabIndex = 2099
        Button_SCANSG_BACKUP_FOLDER.Text = "Set Backup Folder"
        Button_SCANSG_BACKUP_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SCANSG_BACKUP_FOLDER, "Set a Local Backup folder for /Saved Games/ Items")
        Button_SCANSG_BACKUP_FOLDER.UseCompatibleTextRendering = True
        Button_SCANSG_BACKUP_FOLDER.UseVisualStyleBackColor = True
        '
        'Button_SCANSG_DETAILS
        '
        Button_SCANSG_DETAILS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button_SCANSG_DETAILS.Cursor = System.Windows.Forms.Cursors.Hand
        Button_SCANSG_DETAILS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_SCANSG_DETAILS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Button_SCANSG_DETAILS.ForeColor = System.Drawing.Color.Black
        Button_SCANSG_DETAILS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_SCANSG_DETAILS.Location = New System.Drawing.Point(7, 23)
        Button_SCANSG_DETAILS.Name = "Button_SCANSG_DETAILS"
        Button_SCANSG_DETAILS.Size = New System.Drawing.Size(140, 24)
        Button_SCANSG_DETAILS.TabIndex = 2098
        Button_SCANSG_DETAILS.Text = "Scan / Calculate"
        Button_SCANSG_DETAILS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button_SCANSG_DETAILS, "Scan the Saved Games Folder, Process may take a Few Moments")
        Button_SCANSG_DETAILS.UseCompatibleTextRendering = True
        Button_SCANSG_DETAILS.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_SCANSG_STATUS
        '
        MetroSetLabel_SCANSG_STATUS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SCANSG_STATUS.IsDerivedStyle = True
        MetroSetLabel_SCANSG_STATUS.Location = New System.Drawing.Point(7, 50)
        MetroSetLabel_SCANSG_STATUS.Name = "MetroSetLabel_SCANSG_STATUS"
        MetroSetLabel_SCANSG_STATUS.Size = New System.Drawing.Size(243, 18)
        MetroSetLabel_SCANSG_STATUS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SCANSG_STATUS.StyleManager = StyleManager1
        MetroSetLabel_SCANSG_STATUS.TabIndex = 2096
        MetroSetLabel_SCANSG_STATUS.Text = "Status:"
        MetroSetLabel_SCANSG_STATUS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_SCANSG_STATUS.ThemeAuthor = "Narwin"
        MetroSetLabel_SCANSG_STATUS.ThemeName = "MetroLight"
        MetroSetLabel_SCANSG_STATUS.Visible = False
        '
        'MetroSetLabel_SAVEDGAMES_STATS
        '
        MetroSetLabel_SAVEDGAMES_STATS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        MetroSetLabel_SAVEDGAMES_STATS.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_STATS.Location = New System.Drawing.Point(0, 0)
        MetroSetLabel_SAVEDGAMES_STATS.Name = "MetroSetLabel_SAVEDGAMES_STATS"
        MetroSetLabel_SAVEDGAMES_STATS.Size = New System.Drawing.Size(239, 18)
        MetroSetLabel_SAVEDGAMES_STATS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_STATS.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_STATS.TabIndex = 2095
        MetroSetLabel_SAVEDGAMES_STATS.Text = "User Profile / Saved Games Statistics:"
        MetroSetLabel_SAVEDGAMES_STATS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        MetroSetLabel_SAVEDGAMES_STATS.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_STATS.ThemeName = "MetroLight"
        '
        'MetroSetDivider_BUILD_MANAGEMENT_002
        '
        MetroSetDivider_BUILD_MANAGEMENT_002.IsDerivedStyle = True
        MetroSetDivider_BUILD_MANAGEMENT_002.Location = New System.Drawing.Point(254, 98)
        MetroSetDivider_BUILD_MANAGEMENT_002.Name = "MetroSetDivider_BUILD_MANAGEMENT_002"
        MetroSetDivider_BUILD_MANAGEMENT_002.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        MetroSetDivider_BUILD_MANAGEMENT_002.Size = New System.Drawing.Size(4, 285)
        MetroSetDivider_BUILD_MANAGEMENT_002.Style = MetroSet_UI.Enums.Style.Light
        MetroSetDivider_BUILD_MANAGEMENT_002.StyleManager = StyleManager1
        MetroSetDivider_BUILD_MANAGEMENT_002.TabIndex = 2094
        MetroSetDivider_BUILD_MANAGEMENT_002.TabStop = False
        MetroSetDivider_BUILD_MANAGEMENT_002.Text = "MetroSetDivider5"
        MetroSetDivider_BUILD_MANAGEMENT_002.ThemeAuthor = "Narwin"
        MetroSetDivider_BUILD_MANAGEMENT_002.ThemeName = "MetroLight"
        MetroSetDivider_BUILD_MANAGEMENT_002.Thickness = 1
        '
        'MetroSetLabel_PERCENT_USERSVCMOD
        '
        MetroSetLabel_PERCENT_USERSVCMOD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_USERSVCMOD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERSVCMOD.IsDerivedStyle = True
        MetroSetLabel_PERCENT_USERSVCMOD.Location = New System.Drawing.Point(256, 387)
        MetroSetLabel_PERCENT_USERSVCMOD.Name = "MetroSetLabel_PERCENT_USERSVCMOD"
        MetroSetLabel_PERCENT_USERSVCMOD.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_USERSVCMOD.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_USERSVCMOD.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_USERSVCMOD.TabIndex = 2093
        MetroSetLabel_PERCENT_USERSVCMOD.Text = "0.00%"
        MetroSetLabel_PERCENT_USERSVCMOD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERSVCMOD.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_USERSVCMOD.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_SERVICE
        '
        MetroSetLabel_SAVEDGAMES_SERVICE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_SERVICE.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_SERVICE.Location = New System.Drawing.Point(3, 387)
        MetroSetLabel_SAVEDGAMES_SERVICE.Name = "MetroSetLabel_SAVEDGAMES_SERVICE"
        MetroSetLabel_SAVEDGAMES_SERVICE.Size = New System.Drawing.Size(174, 18)
        MetroSetLabel_SAVEDGAMES_SERVICE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_SERVICE.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_SERVICE.TabIndex = 2091
        MetroSetLabel_SAVEDGAMES_SERVICE.Text = "User Service Modules:"
        MetroSetLabel_SAVEDGAMES_SERVICE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_SERVICE.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_SERVICE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_SERV
        '
        MetroSetLabel_SIZE_SERV.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_SERV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_SERV.IsDerivedStyle = True
        MetroSetLabel_SIZE_SERV.Location = New System.Drawing.Point(156, 387)
        MetroSetLabel_SIZE_SERV.Name = "MetroSetLabel_SIZE_SERV"
        MetroSetLabel_SIZE_SERV.Size = New System.Drawing.Size(95, 18)
        MetroSetLabel_SIZE_SERV.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_SERV.StyleManager = StyleManager1
        MetroSetLabel_SIZE_SERV.TabIndex = 2092
        MetroSetLabel_SIZE_SERV.Text = "0.00 GB"
        MetroSetLabel_SIZE_SERV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_SERV.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_SERV.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_USERRESRC
        '
        MetroSetLabel_PERCENT_USERRESRC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_USERRESRC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERRESRC.IsDerivedStyle = True
        MetroSetLabel_PERCENT_USERRESRC.Location = New System.Drawing.Point(256, 366)
        MetroSetLabel_PERCENT_USERRESRC.Name = "MetroSetLabel_PERCENT_USERRESRC"
        MetroSetLabel_PERCENT_USERRESRC.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_USERRESRC.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_USERRESRC.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_USERRESRC.TabIndex = 2090
        MetroSetLabel_PERCENT_USERRESRC.Text = "0.00%"
        MetroSetLabel_PERCENT_USERRESRC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERRESRC.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_USERRESRC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_RESOURCE
        '
        MetroSetLabel_SAVEDGAMES_RESOURCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_RESOURCE.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_RESOURCE.Location = New System.Drawing.Point(3, 366)
        MetroSetLabel_SAVEDGAMES_RESOURCE.Name = "MetroSetLabel_SAVEDGAMES_RESOURCE"
        MetroSetLabel_SAVEDGAMES_RESOURCE.Size = New System.Drawing.Size(174, 18)
        MetroSetLabel_SAVEDGAMES_RESOURCE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_RESOURCE.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_RESOURCE.TabIndex = 2088
        MetroSetLabel_SAVEDGAMES_RESOURCE.Text = "User Resource Modules:"
        MetroSetLabel_SAVEDGAMES_RESOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_RESOURCE.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_RESOURCE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_RESR
        '
        MetroSetLabel_SIZE_RESR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_RESR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_RESR.IsDerivedStyle = True
        MetroSetLabel_SIZE_RESR.Location = New System.Drawing.Point(156, 366)
        MetroSetLabel_SIZE_RESR.Name = "MetroSetLabel_SIZE_RESR"
        MetroSetLabel_SIZE_RESR.Size = New System.Drawing.Size(95, 18)
        MetroSetLabel_SIZE_RESR.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_RESR.StyleManager = StyleManager1
        MetroSetLabel_SIZE_RESR.TabIndex = 2089
        MetroSetLabel_SIZE_RESR.Text = "0.00 GB"
        MetroSetLabel_SIZE_RESR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_RESR.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_RESR.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_GLOBALTOTAL
        '
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.Location = New System.Drawing.Point(10, 448)
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.Name = "MetroSetLabel_SAVEDGAMES_GLOBALTOTAL"
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.Size = New System.Drawing.Size(169, 18)
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.TabIndex = 2086
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.Text = "Global Total: "
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_GLOBALTOTAL.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_USERCAMP
        '
        MetroSetLabel_PERCENT_USERCAMP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_USERCAMP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERCAMP.IsDerivedStyle = True
        MetroSetLabel_PERCENT_USERCAMP.Location = New System.Drawing.Point(256, 345)
        MetroSetLabel_PERCENT_USERCAMP.Name = "MetroSetLabel_PERCENT_USERCAMP"
        MetroSetLabel_PERCENT_USERCAMP.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_USERCAMP.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_USERCAMP.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_USERCAMP.TabIndex = 2085
        MetroSetLabel_PERCENT_USERCAMP.Text = "0.00%"
        MetroSetLabel_PERCENT_USERCAMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERCAMP.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_USERCAMP.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_USERTECH
        '
        MetroSetLabel_PERCENT_USERTECH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_USERTECH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERTECH.IsDerivedStyle = True
        MetroSetLabel_PERCENT_USERTECH.Location = New System.Drawing.Point(256, 324)
        MetroSetLabel_PERCENT_USERTECH.Name = "MetroSetLabel_PERCENT_USERTECH"
        MetroSetLabel_PERCENT_USERTECH.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_USERTECH.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_USERTECH.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_USERTECH.TabIndex = 2084
        MetroSetLabel_PERCENT_USERTECH.Text = "0.00%"
        MetroSetLabel_PERCENT_USERTECH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERTECH.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_USERTECH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_USERTRRN
        '
        MetroSetLabel_PERCENT_USERTRRN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_USERTRRN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERTRRN.IsDerivedStyle = True
        MetroSetLabel_PERCENT_USERTRRN.Location = New System.Drawing.Point(256, 303)
        MetroSetLabel_PERCENT_USERTRRN.Name = "MetroSetLabel_PERCENT_USERTRRN"
        MetroSetLabel_PERCENT_USERTRRN.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_USERTRRN.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_USERTRRN.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_USERTRRN.TabIndex = 2083
        MetroSetLabel_PERCENT_USERTRRN.Text = "0.00%"
        MetroSetLabel_PERCENT_USERTRRN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERTRRN.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_USERTRRN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_USERAC
        '
        MetroSetLabel_PERCENT_USERAC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_USERAC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERAC.IsDerivedStyle = True
        MetroSetLabel_PERCENT_USERAC.Location = New System.Drawing.Point(256, 282)
        MetroSetLabel_PERCENT_USERAC.Name = "MetroSetLabel_PERCENT_USERAC"
        MetroSetLabel_PERCENT_USERAC.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_USERAC.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_USERAC.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_USERAC.TabIndex = 2082
        MetroSetLabel_PERCENT_USERAC.Text = "0.00%"
        MetroSetLabel_PERCENT_USERAC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERAC.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_USERAC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_CAMPAIGN
        '
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.Location = New System.Drawing.Point(3, 345)
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.Name = "MetroSetLabel_SAVEDGAMES_CAMPAIGN"
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.Size = New System.Drawing.Size(174, 18)
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.TabIndex = 2080
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.Text = "User Campaign Modules:"
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_CAMPAIGN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_TECH
        '
        MetroSetLabel_SAVEDGAMES_TECH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_TECH.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_TECH.Location = New System.Drawing.Point(3, 324)
        MetroSetLabel_SAVEDGAMES_TECH.Name = "MetroSetLabel_SAVEDGAMES_TECH"
        MetroSetLabel_SAVEDGAMES_TECH.Size = New System.Drawing.Size(174, 18)
        MetroSetLabel_SAVEDGAMES_TECH.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_TECH.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_TECH.TabIndex = 2078
        MetroSetLabel_SAVEDGAMES_TECH.Text = "User Technology Modules:"
        MetroSetLabel_SAVEDGAMES_TECH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_TECH.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_TECH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_TERRAIN
        '
        MetroSetLabel_SAVEDGAMES_TERRAIN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_TERRAIN.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_TERRAIN.Location = New System.Drawing.Point(11, 303)
        MetroSetLabel_SAVEDGAMES_TERRAIN.Name = "MetroSetLabel_SAVEDGAMES_TERRAIN"
        MetroSetLabel_SAVEDGAMES_TERRAIN.Size = New System.Drawing.Size(166, 18)
        MetroSetLabel_SAVEDGAMES_TERRAIN.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_TERRAIN.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_TERRAIN.TabIndex = 2076
        MetroSetLabel_SAVEDGAMES_TERRAIN.Text = "User Terrain Modules:"
        MetroSetLabel_SAVEDGAMES_TERRAIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_TERRAIN.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_TERRAIN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_AIRCRAFT
        '
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.Location = New System.Drawing.Point(14, 282)
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.Name = "MetroSetLabel_SAVEDGAMES_AIRCRAFT"
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.Size = New System.Drawing.Size(163, 18)
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.TabIndex = 2074
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.Text = "User Aircraft Modules:"
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_AIRCRAFT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_CAMP
        '
        MetroSetLabel_SIZE_CAMP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_CAMP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_CAMP.IsDerivedStyle = True
        MetroSetLabel_SIZE_CAMP.Location = New System.Drawing.Point(156, 345)
        MetroSetLabel_SIZE_CAMP.Name = "MetroSetLabel_SIZE_CAMP"
        MetroSetLabel_SIZE_CAMP.Size = New System.Drawing.Size(95, 18)
        MetroSetLabel_SIZE_CAMP.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_CAMP.StyleManager = StyleManager1
        MetroSetLabel_SIZE_CAMP.TabIndex = 2081
        MetroSetLabel_SIZE_CAMP.Text = "0.00 GB"
        MetroSetLabel_SIZE_CAMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_CAMP.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_CAMP.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_TECH
        '
        MetroSetLabel_SIZE_TECH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_TECH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_TECH.IsDerivedStyle = True
        MetroSetLabel_SIZE_TECH.Location = New System.Drawing.Point(156, 324)
        MetroSetLabel_SIZE_TECH.Name = "MetroSetLabel_SIZE_TECH"
        MetroSetLabel_SIZE_TECH.Size = New System.Drawing.Size(95, 18)
        MetroSetLabel_SIZE_TECH.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_TECH.StyleManager = StyleManager1
        MetroSetLabel_SIZE_TECH.TabIndex = 2079
        MetroSetLabel_SIZE_TECH.Text = "0.00 GB"
        MetroSetLabel_SIZE_TECH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_TECH.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_TECH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_TRRN
        '
        MetroSetLabel_SIZE_TRRN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_TRRN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_TRRN.IsDerivedStyle = True
        MetroSetLabel_SIZE_TRRN.Location = New System.Drawing.Point(156, 303)
        MetroSetLabel_SIZE_TRRN.Name = "MetroSetLabel_SIZE_TRRN"
        MetroSetLabel_SIZE_TRRN.Size = New System.Drawing.Size(95, 18)
        MetroSetLabel_SIZE_TRRN.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_TRRN.StyleManager = StyleManager1
        MetroSetLabel_SIZE_TRRN.TabIndex = 2077
        MetroSetLabel_SIZE_TRRN.Text = "0.00 GB"
        MetroSetLabel_SIZE_TRRN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_TRRN.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_TRRN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_AIRCRAFT
        '
        MetroSetLabel_SIZE_AIRCRAFT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_AIRCRAFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_AIRCRAFT.IsDerivedStyle = True
        MetroSetLabel_SIZE_AIRCRAFT.Location = New System.Drawing.Point(156, 282)
        MetroSetLabel_SIZE_AIRCRAFT.Name = "MetroSetLabel_SIZE_AIRCRAFT"
        MetroSetLabel_SIZE_AIRCRAFT.Size = New System.Drawing.Size(95, 18)
        MetroSetLabel_SIZE_AIRCRAFT.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_AIRCRAFT.StyleManager = StyleManager1
        MetroSetLabel_SIZE_AIRCRAFT.TabIndex = 2075
        MetroSetLabel_SIZE_AIRCRAFT.Text = "0.00 GB"
        MetroSetLabel_SIZE_AIRCRAFT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_AIRCRAFT.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_AIRCRAFT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_TACVIEW
        '
        MetroSetLabel_SIZE_TACVIEW.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_TACVIEW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_TACVIEW.IsDerivedStyle = True
        MetroSetLabel_SIZE_TACVIEW.Location = New System.Drawing.Point(174, 429)
        MetroSetLabel_SIZE_TACVIEW.Name = "MetroSetLabel_SIZE_TACVIEW"
        MetroSetLabel_SIZE_TACVIEW.Size = New System.Drawing.Size(77, 18)
        MetroSetLabel_SIZE_TACVIEW.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_TACVIEW.StyleManager = StyleManager1
        MetroSetLabel_SIZE_TACVIEW.TabIndex = 2073
        MetroSetLabel_SIZE_TACVIEW.Text = "0.00 GB"
        MetroSetLabel_SIZE_TACVIEW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_TACVIEW.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_TACVIEW.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_TACVIEW
        '
        MetroSetLabel_SAVEDGAMES_TACVIEW.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_TACVIEW.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_TACVIEW.Location = New System.Drawing.Point(9, 429)
        MetroSetLabel_SAVEDGAMES_TACVIEW.Name = "MetroSetLabel_SAVEDGAMES_TACVIEW"
        MetroSetLabel_SAVEDGAMES_TACVIEW.Size = New System.Drawing.Size(170, 18)
        MetroSetLabel_SAVEDGAMES_TACVIEW.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_TACVIEW.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_TACVIEW.TabIndex = 2072
        MetroSetLabel_SAVEDGAMES_TACVIEW.Text = "Tacview Totals: "
        MetroSetLabel_SAVEDGAMES_TACVIEW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_TACVIEW.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_TACVIEW.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_TRACKS
        '
        MetroSetLabel_PERCENT_TRACKS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_TRACKS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_TRACKS.IsDerivedStyle = True
        MetroSetLabel_PERCENT_TRACKS.Location = New System.Drawing.Point(256, 219)
        MetroSetLabel_PERCENT_TRACKS.Name = "MetroSetLabel_PERCENT_TRACKS"
        MetroSetLabel_PERCENT_TRACKS.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_TRACKS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_TRACKS.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_TRACKS.TabIndex = 2071
        MetroSetLabel_PERCENT_TRACKS.Text = "0.00%"
        MetroSetLabel_PERCENT_TRACKS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_TRACKS.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_TRACKS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_SCRSHOTS
        '
        MetroSetLabel_PERCENT_SCRSHOTS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_SCRSHOTS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_SCRSHOTS.IsDerivedStyle = True
        MetroSetLabel_PERCENT_SCRSHOTS.Location = New System.Drawing.Point(256, 198)
        MetroSetLabel_PERCENT_SCRSHOTS.Name = "MetroSetLabel_PERCENT_SCRSHOTS"
        MetroSetLabel_PERCENT_SCRSHOTS.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_SCRSHOTS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_SCRSHOTS.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_SCRSHOTS.TabIndex = 2070
        MetroSetLabel_PERCENT_SCRSHOTS.Text = "0.00%"
        MetroSetLabel_PERCENT_SCRSHOTS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_SCRSHOTS.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_SCRSHOTS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_MISSION
        '
        MetroSetLabel_PERCENT_MISSION.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_MISSION.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_MISSION.IsDerivedStyle = True
        MetroSetLabel_PERCENT_MISSION.Location = New System.Drawing.Point(256, 177)
        MetroSetLabel_PERCENT_MISSION.Name = "MetroSetLabel_PERCENT_MISSION"
        MetroSetLabel_PERCENT_MISSION.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_MISSION.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_MISSION.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_MISSION.TabIndex = 2069
        MetroSetLabel_PERCENT_MISSION.Text = "0.00%"
        MetroSetLabel_PERCENT_MISSION.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_MISSION.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_MISSION.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_USERMODS
        '
        MetroSetLabel_PERCENT_USERMODS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_USERMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERMODS.IsDerivedStyle = True
        MetroSetLabel_PERCENT_USERMODS.Location = New System.Drawing.Point(256, 261)
        MetroSetLabel_PERCENT_USERMODS.Name = "MetroSetLabel_PERCENT_USERMODS"
        MetroSetLabel_PERCENT_USERMODS.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_USERMODS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_USERMODS.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_USERMODS.TabIndex = 2068
        MetroSetLabel_PERCENT_USERMODS.Text = "0.00%"
        MetroSetLabel_PERCENT_USERMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_USERMODS.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_USERMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_LOGS
        '
        MetroSetLabel_PERCENT_LOGS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_LOGS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_LOGS.IsDerivedStyle = True
        MetroSetLabel_PERCENT_LOGS.Location = New System.Drawing.Point(256, 156)
        MetroSetLabel_PERCENT_LOGS.Name = "MetroSetLabel_PERCENT_LOGS"
        MetroSetLabel_PERCENT_LOGS.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_LOGS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_LOGS.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_LOGS.TabIndex = 2067
        MetroSetLabel_PERCENT_LOGS.Text = "0.00%"
        MetroSetLabel_PERCENT_LOGS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_LOGS.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_LOGS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_METASHDER
        '
        MetroSetLabel_PERCENT_METASHDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_METASHDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_METASHDER.IsDerivedStyle = True
        MetroSetLabel_PERCENT_METASHDER.Location = New System.Drawing.Point(256, 135)
        MetroSetLabel_PERCENT_METASHDER.Name = "MetroSetLabel_PERCENT_METASHDER"
        MetroSetLabel_PERCENT_METASHDER.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_METASHDER.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_METASHDER.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_METASHDER.TabIndex = 2066
        MetroSetLabel_PERCENT_METASHDER.Text = "0.00%"
        MetroSetLabel_PERCENT_METASHDER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_METASHDER.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_METASHDER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_SHADERS
        '
        MetroSetLabel_PERCENT_SHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_SHADERS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_SHADERS.IsDerivedStyle = True
        MetroSetLabel_PERCENT_SHADERS.Location = New System.Drawing.Point(256, 114)
        MetroSetLabel_PERCENT_SHADERS.Name = "MetroSetLabel_PERCENT_SHADERS"
        MetroSetLabel_PERCENT_SHADERS.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_SHADERS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_SHADERS.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_SHADERS.TabIndex = 2065
        MetroSetLabel_PERCENT_SHADERS.Text = "0.00%"
        MetroSetLabel_PERCENT_SHADERS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_SHADERS.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_SHADERS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PERCENT_CFG
        '
        MetroSetLabel_PERCENT_CFG.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_PERCENT_CFG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_CFG.IsDerivedStyle = True
        MetroSetLabel_PERCENT_CFG.Location = New System.Drawing.Point(256, 93)
        MetroSetLabel_PERCENT_CFG.Name = "MetroSetLabel_PERCENT_CFG"
        MetroSetLabel_PERCENT_CFG.Size = New System.Drawing.Size(61, 18)
        MetroSetLabel_PERCENT_CFG.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_PERCENT_CFG.StyleManager = StyleManager1
        MetroSetLabel_PERCENT_CFG.TabIndex = 2064
        MetroSetLabel_PERCENT_CFG.Text = "0.00%"
        MetroSetLabel_PERCENT_CFG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_PERCENT_CFG.ThemeAuthor = "Narwin"
        MetroSetLabel_PERCENT_CFG.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_LOGS
        '
        MetroSetLabel_SIZE_LOGS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_LOGS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_LOGS.IsDerivedStyle = True
        MetroSetLabel_SIZE_LOGS.Location = New System.Drawing.Point(174, 156)
        MetroSetLabel_SIZE_LOGS.Name = "MetroSetLabel_SIZE_LOGS"
        MetroSetLabel_SIZE_LOGS.Size = New System.Drawing.Size(77, 18)
        MetroSetLabel_SIZE_LOGS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_LOGS.StyleManager = StyleManager1
        MetroSetLabel_SIZE_LOGS.TabIndex = 2063
        MetroSetLabel_SIZE_LOGS.Text = "0.00 GB"
        MetroSetLabel_SIZE_LOGS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_LOGS.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_LOGS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_LOGS
        '
        MetroSetLabel_SAVEDGAMES_LOGS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_LOGS.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_LOGS.Location = New System.Drawing.Point(36, 156)
        MetroSetLabel_SAVEDGAMES_LOGS.Name = "MetroSetLabel_SAVEDGAMES_LOGS"
        MetroSetLabel_SAVEDGAMES_LOGS.Size = New System.Drawing.Size(141, 18)
        MetroSetLabel_SAVEDGAMES_LOGS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_LOGS.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_LOGS.TabIndex = 2062
        MetroSetLabel_SAVEDGAMES_LOGS.Text = "Logs Folder:"
        MetroSetLabel_SAVEDGAMES_LOGS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_LOGS.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_LOGS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_TRACKS
        '
        MetroSetLabel_SIZE_TRACKS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_TRACKS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_TRACKS.IsDerivedStyle = True
        MetroSetLabel_SIZE_TRACKS.Location = New System.Drawing.Point(174, 219)
        MetroSetLabel_SIZE_TRACKS.Name = "MetroSetLabel_SIZE_TRACKS"
        MetroSetLabel_SIZE_TRACKS.Size = New System.Drawing.Size(77, 18)
        MetroSetLabel_SIZE_TRACKS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SIZE_TRACKS.StyleManager = StyleManager1
        MetroSetLabel_SIZE_TRACKS.TabIndex = 2061
        MetroSetLabel_SIZE_TRACKS.Text = "0.00 GB"
        MetroSetLabel_SIZE_TRACKS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_TRACKS.ThemeAuthor = "Narwin"
        MetroSetLabel_SIZE_TRACKS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SAVEDGAMES_TRACKS
        '
        MetroSetLabel_SAVEDGAMES_TRACKS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SAVEDGAMES_TRACKS.IsDerivedStyle = True
        MetroSetLabel_SAVEDGAMES_TRACKS.Location = New System.Drawing.Point(36, 219)
        MetroSetLabel_SAVEDGAMES_TRACKS.Name = "MetroSetLabel_SAVEDGAMES_TRACKS"
        MetroSetLabel_SAVEDGAMES_TRACKS.Size = New System.Drawing.Size(141, 18)
        MetroSetLabel_SAVEDGAMES_TRACKS.Style = MetroSet_UI.Enums.Style.Light
        MetroSetLabel_SAVEDGAMES_TRACKS.StyleManager = StyleManager1
        MetroSetLabel_SAVEDGAMES_TRACKS.TabIndex = 2060
        MetroSetLabel_SAVEDGAMES_TRACKS.Text = "Tracks Folder:"
        MetroSetLabel_SAVEDGAMES_TRACKS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SAVEDGAMES_TRACKS.ThemeAuthor = "Narwin"
        MetroSetLabel_SAVEDGAMES_TRACKS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SIZE_SCREENSHOTS
        '
        MetroSetLabel_SIZE_SCREENSHOTS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        MetroSetLabel_SIZE_SCREENSHOTS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MetroSetLabel_SIZE_SCREENSHOTS.IsDerivedStyle = True
        MetroSetLabel_SIZE_SCREENSHOTS.Location = New System.Drawing.Point(174, 198)
        MetroSetLabel_SIZE_SCREENSHOTS.Name = "MetroSetLabel_SIZE_SCREENSHOTS"
    End Sub

End Class
