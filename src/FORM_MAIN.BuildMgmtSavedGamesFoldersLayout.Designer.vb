Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim ChartArea12 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend12 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()

        Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL.Text = "User Technology Modules:"
        Me.BUILD_MANAGEMENT_USER_TECHNOLOGY_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL.Location = New System.Drawing.Point(0, 300)
        Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL.Name = "BUILD_MANAGEMENT_USER_TERRAIN_LABEL"
        Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL.TabIndex = 2197
        Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL.Text = "User Terrain Modules:"
        Me.BUILD_MANAGEMENT_USER_TERRAIN_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl.Location = New System.Drawing.Point(0, 280)
        Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl.Name = "BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl"
        Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl.TabIndex = 2196
        Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl.Text = "User Aircraft Modules:"
        Me.BUILD_MANAGEMENT_USER_AIRCRAFT_LABEl.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MOD_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MOD_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MOD_LABEL.Location = New System.Drawing.Point(0, 260)
        Me.BUILD_MANAGEMENT_USER_MOD_LABEL.Name = "BUILD_MANAGEMENT_USER_MOD_LABEL"
        Me.BUILD_MANAGEMENT_USER_MOD_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_MOD_LABEL.TabIndex = 2195
        Me.BUILD_MANAGEMENT_USER_MOD_LABEL.Text = "User Modules Folder:"
        Me.BUILD_MANAGEMENT_USER_MOD_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_LIV_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_LIV_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_LIV_LABEL.Location = New System.Drawing.Point(0, 240)
        Me.BUILD_MANAGEMENT_USER_LIV_LABEL.Name = "BUILD_MANAGEMENT_USER_LIV_LABEL"
        Me.BUILD_MANAGEMENT_USER_LIV_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_LIV_LABEL.TabIndex = 2194
        Me.BUILD_MANAGEMENT_USER_LIV_LABEL.Text = "User Liveries Folder:"
        Me.BUILD_MANAGEMENT_USER_LIV_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TRK_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TRK_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TRK_LABEL.Location = New System.Drawing.Point(0, 220)
        Me.BUILD_MANAGEMENT_USER_TRK_LABEL.Name = "BUILD_MANAGEMENT_USER_TRK_LABEL"
        Me.BUILD_MANAGEMENT_USER_TRK_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_TRK_LABEL.TabIndex = 2193
        Me.BUILD_MANAGEMENT_USER_TRK_LABEL.Text = "Tracks Folder:"
        Me.BUILD_MANAGEMENT_USER_TRK_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_SCS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SCS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SCS_LABEL.Location = New System.Drawing.Point(0, 200)
        Me.BUILD_MANAGEMENT_USER_SCS_LABEL.Name = "BUILD_MANAGEMENT_USER_SCS_LABEL"
        Me.BUILD_MANAGEMENT_USER_SCS_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_SCS_LABEL.TabIndex = 2192
        Me.BUILD_MANAGEMENT_USER_SCS_LABEL.Text = "Screenshots Folder:"
        Me.BUILD_MANAGEMENT_USER_SCS_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MSN_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MSN_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MSN_LABEL.Location = New System.Drawing.Point(0, 180)
        Me.BUILD_MANAGEMENT_USER_MSN_LABEL.Name = "BUILD_MANAGEMENT_USER_MSN_LABEL"
        Me.BUILD_MANAGEMENT_USER_MSN_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_MSN_LABEL.TabIndex = 2191
        Me.BUILD_MANAGEMENT_USER_MSN_LABEL.Text = "Missions Folder:"
        Me.BUILD_MANAGEMENT_USER_MSN_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_LOG_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_LOG_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_LOG_LABEL.Location = New System.Drawing.Point(0, 160)
        Me.BUILD_MANAGEMENT_USER_LOG_LABEL.Name = "BUILD_MANAGEMENT_USER_LOG_LABEL"
        Me.BUILD_MANAGEMENT_USER_LOG_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_LOG_LABEL.TabIndex = 2190
        Me.BUILD_MANAGEMENT_USER_LOG_LABEL.Text = "Logs Folder"
        Me.BUILD_MANAGEMENT_USER_LOG_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MSH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MSH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MSH_LABEL.Location = New System.Drawing.Point(0, 140)
        Me.BUILD_MANAGEMENT_USER_MSH_LABEL.Name = "BUILD_MANAGEMENT_USER_MSH_LABEL"
        Me.BUILD_MANAGEMENT_USER_MSH_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_MSH_LABEL.TabIndex = 2189
        Me.BUILD_MANAGEMENT_USER_MSH_LABEL.Text = "Meta Shaders Folder"
        Me.BUILD_MANAGEMENT_USER_MSH_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_SHD_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SHD_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SHD_LABEL.Location = New System.Drawing.Point(0, 120)
        Me.BUILD_MANAGEMENT_USER_SHD_LABEL.Name = "BUILD_MANAGEMENT_USER_SHD_LABEL"
        Me.BUILD_MANAGEMENT_USER_SHD_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_SHD_LABEL.TabIndex = 2188
        Me.BUILD_MANAGEMENT_USER_SHD_LABEL.Text = "Shaders Folder:"
        Me.BUILD_MANAGEMENT_USER_SHD_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_CFG_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_CFG_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_CFG_LABEL.Location = New System.Drawing.Point(0, 100)
        Me.BUILD_MANAGEMENT_USER_CFG_LABEL.Name = "BUILD_MANAGEMENT_USER_CFG_LABEL"
        Me.BUILD_MANAGEMENT_USER_CFG_LABEL.Size = New System.Drawing.Size(200, 18)
        Me.BUILD_MANAGEMENT_USER_CFG_LABEL.TabIndex = 2187
        Me.BUILD_MANAGEMENT_USER_CFG_LABEL.Text = "Config Folder:"
        Me.BUILD_MANAGEMENT_USER_CFG_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.ForeColor = System.Drawing.Color.Black
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.Location = New System.Drawing.Point(297, 30)
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.Name = "BUILD_MANAGEMENT_USERPROFILE_FOLDERS"
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.Size = New System.Drawing.Size(140, 24)
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.TabIndex = 2186
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.Text = "MANAGE FOLDERS"
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS, "Manage (Backup or Delete User Profile Folders)")
        Me.BUILD_MANAGEMENT_USERPROFILE_FOLDERS.UseVisualStyleBackColor = True

        Me.BUILD_MANAGEMENT_USER_SVC_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SVC_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SVC_PER.Location = New System.Drawing.Point(290, 380)
        Me.BUILD_MANAGEMENT_USER_SVC_PER.Name = "BUILD_MANAGEMENT_USER_SVC_PER"
        Me.BUILD_MANAGEMENT_USER_SVC_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_SVC_PER.TabIndex = 2185
        Me.BUILD_MANAGEMENT_USER_SVC_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_SVC_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_RSC_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_RSC_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_RSC_PER.Location = New System.Drawing.Point(290, 360)
        Me.BUILD_MANAGEMENT_USER_RSC_PER.Name = "BUILD_MANAGEMENT_USER_RSC_PER"
        Me.BUILD_MANAGEMENT_USER_RSC_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_RSC_PER.TabIndex = 2184
        Me.BUILD_MANAGEMENT_USER_RSC_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_RSC_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_CPN_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_CPN_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_CPN_PER.Location = New System.Drawing.Point(290, 340)
        Me.BUILD_MANAGEMENT_USER_CPN_PER.Name = "BUILD_MANAGEMENT_USER_CPN_PER"
        Me.BUILD_MANAGEMENT_USER_CPN_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_CPN_PER.TabIndex = 2183
        Me.BUILD_MANAGEMENT_USER_CPN_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_CPN_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TCH_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TCH_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TCH_PER.Location = New System.Drawing.Point(290, 320)
        Me.BUILD_MANAGEMENT_USER_TCH_PER.Name = "BUILD_MANAGEMENT_USER_TCH_PER"
        Me.BUILD_MANAGEMENT_USER_TCH_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_TCH_PER.TabIndex = 2182
        Me.BUILD_MANAGEMENT_USER_TCH_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_TCH_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TRN_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TRN_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TRN_PER.Location = New System.Drawing.Point(290, 300)
        Me.BUILD_MANAGEMENT_USER_TRN_PER.Name = "BUILD_MANAGEMENT_USER_TRN_PER"
        Me.BUILD_MANAGEMENT_USER_TRN_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_TRN_PER.TabIndex = 2181
        Me.BUILD_MANAGEMENT_USER_TRN_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_TRN_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_JET_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_JET_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_JET_PER.Location = New System.Drawing.Point(290, 280)
        Me.BUILD_MANAGEMENT_USER_JET_PER.Name = "BUILD_MANAGEMENT_USER_JET_PER"
        Me.BUILD_MANAGEMENT_USER_JET_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_JET_PER.TabIndex = 2180
        Me.BUILD_MANAGEMENT_USER_JET_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_JET_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MOD_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MOD_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MOD_PER.Location = New System.Drawing.Point(290, 260)
        Me.BUILD_MANAGEMENT_USER_MOD_PER.Name = "BUILD_MANAGEMENT_USER_MOD_PER"
        Me.BUILD_MANAGEMENT_USER_MOD_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_MOD_PER.TabIndex = 2179
        Me.BUILD_MANAGEMENT_USER_MOD_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_MOD_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_LIV_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_LIV_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_LIV_PER.Location = New System.Drawing.Point(290, 240)
        Me.BUILD_MANAGEMENT_USER_LIV_PER.Name = "BUILD_MANAGEMENT_USER_LIV_PER"
        Me.BUILD_MANAGEMENT_USER_LIV_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_LIV_PER.TabIndex = 2178
        Me.BUILD_MANAGEMENT_USER_LIV_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_LIV_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TRK_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TRK_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TRK_PER.Location = New System.Drawing.Point(290, 220)
        Me.BUILD_MANAGEMENT_USER_TRK_PER.Name = "BUILD_MANAGEMENT_USER_TRK_PER"
        Me.BUILD_MANAGEMENT_USER_TRK_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_TRK_PER.TabIndex = 2177
        Me.BUILD_MANAGEMENT_USER_TRK_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_TRK_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_SCS_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SCS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SCS_PER.Location = New System.Drawing.Point(290, 200)
        Me.BUILD_MANAGEMENT_USER_SCS_PER.Name = "BUILD_MANAGEMENT_USER_SCS_PER"
        Me.BUILD_MANAGEMENT_USER_SCS_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_SCS_PER.TabIndex = 2176
        Me.BUILD_MANAGEMENT_USER_SCS_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_SCS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MSN_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MSN_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MSN_PER.Location = New System.Drawing.Point(290, 180)
        Me.BUILD_MANAGEMENT_USER_MSN_PER.Name = "BUILD_MANAGEMENT_USER_MSN_PER"
        Me.BUILD_MANAGEMENT_USER_MSN_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_MSN_PER.TabIndex = 2175
        Me.BUILD_MANAGEMENT_USER_MSN_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_MSN_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_LOG_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_LOG_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_LOG_PER.Location = New System.Drawing.Point(290, 160)
        Me.BUILD_MANAGEMENT_USER_LOG_PER.Name = "BUILD_MANAGEMENT_USER_LOG_PER"
        Me.BUILD_MANAGEMENT_USER_LOG_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_LOG_PER.TabIndex = 2174
        Me.BUILD_MANAGEMENT_USER_LOG_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_LOG_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MSH_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MSH_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MSH_PER.Location = New System.Drawing.Point(290, 140)
        Me.BUILD_MANAGEMENT_USER_MSH_PER.Name = "BUILD_MANAGEMENT_USER_MSH_PER"
        Me.BUILD_MANAGEMENT_USER_MSH_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_MSH_PER.TabIndex = 2173
        Me.BUILD_MANAGEMENT_USER_MSH_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_MSH_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_SHD_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SHD_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SHD_PER.Location = New System.Drawing.Point(290, 120)
        Me.BUILD_MANAGEMENT_USER_SHD_PER.Name = "BUILD_MANAGEMENT_USER_SHD_PER"
        Me.BUILD_MANAGEMENT_USER_SHD_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_SHD_PER.TabIndex = 2172
        Me.BUILD_MANAGEMENT_USER_SHD_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_SHD_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_CFG_PER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_CFG_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_CFG_PER.Location = New System.Drawing.Point(290, 100)
        Me.BUILD_MANAGEMENT_USER_CFG_PER.Name = "BUILD_MANAGEMENT_USER_CFG_PER"
        Me.BUILD_MANAGEMENT_USER_CFG_PER.Size = New System.Drawing.Size(65, 16)
        Me.BUILD_MANAGEMENT_USER_CFG_PER.TabIndex = 2171
        Me.BUILD_MANAGEMENT_USER_CFG_PER.Text = "0.00%"
        Me.BUILD_MANAGEMENT_USER_CFG_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TTL_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TTL_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TTL_SIZE.Location = New System.Drawing.Point(200, 440)
        Me.BUILD_MANAGEMENT_USER_TTL_SIZE.Name = "BUILD_MANAGEMENT_USER_TTL_SIZE"
        Me.BUILD_MANAGEMENT_USER_TTL_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_TTL_SIZE.TabIndex = 2170
        Me.BUILD_MANAGEMENT_USER_TTL_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_TTL_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TCV_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TCV_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TCV_SIZE.Location = New System.Drawing.Point(200, 420)
        Me.BUILD_MANAGEMENT_USER_TCV_SIZE.Name = "BUILD_MANAGEMENT_USER_TCV_SIZE"
        Me.BUILD_MANAGEMENT_USER_TCV_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_TCV_SIZE.TabIndex = 2169
        Me.BUILD_MANAGEMENT_USER_TCV_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_TCV_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_USR_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_USR_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_USR_SIZE.Location = New System.Drawing.Point(200, 400)
        Me.BUILD_MANAGEMENT_USER_USR_SIZE.Name = "BUILD_MANAGEMENT_USER_USR_SIZE"
        Me.BUILD_MANAGEMENT_USER_USR_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_USR_SIZE.TabIndex = 2168
        Me.BUILD_MANAGEMENT_USER_USR_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_USR_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_SVC_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SVC_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SVC_SIZE.Location = New System.Drawing.Point(200, 380)
        Me.BUILD_MANAGEMENT_USER_SVC_SIZE.Name = "BUILD_MANAGEMENT_USER_SVC_SIZE"
        Me.BUILD_MANAGEMENT_USER_SVC_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_SVC_SIZE.TabIndex = 2167
        Me.BUILD_MANAGEMENT_USER_SVC_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_SVC_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_RSC_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_RSC_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_RSC_SIZE.Location = New System.Drawing.Point(200, 360)
        Me.BUILD_MANAGEMENT_USER_RSC_SIZE.Name = "BUILD_MANAGEMENT_USER_RSC_SIZE"
        Me.BUILD_MANAGEMENT_USER_RSC_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_RSC_SIZE.TabIndex = 2166
        Me.BUILD_MANAGEMENT_USER_RSC_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_RSC_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_CPN_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_CPN_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_CPN_SIZE.Location = New System.Drawing.Point(200, 340)
        Me.BUILD_MANAGEMENT_USER_CPN_SIZE.Name = "BUILD_MANAGEMENT_USER_CPN_SIZE"
        Me.BUILD_MANAGEMENT_USER_CPN_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_CPN_SIZE.TabIndex = 2165
        Me.BUILD_MANAGEMENT_USER_CPN_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_CPN_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TCH_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TCH_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TCH_SIZE.Location = New System.Drawing.Point(200, 320)
        Me.BUILD_MANAGEMENT_USER_TCH_SIZE.Name = "BUILD_MANAGEMENT_USER_TCH_SIZE"
        Me.BUILD_MANAGEMENT_USER_TCH_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_TCH_SIZE.TabIndex = 2164
        Me.BUILD_MANAGEMENT_USER_TCH_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_TCH_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TRN_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TRN_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TRN_SIZE.Location = New System.Drawing.Point(200, 300)
        Me.BUILD_MANAGEMENT_USER_TRN_SIZE.Name = "BUILD_MANAGEMENT_USER_TRN_SIZE"
        Me.BUILD_MANAGEMENT_USER_TRN_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_TRN_SIZE.TabIndex = 2163
        Me.BUILD_MANAGEMENT_USER_TRN_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_TRN_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_JET_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_JET_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_JET_SIZE.Location = New System.Drawing.Point(200, 280)
        Me.BUILD_MANAGEMENT_USER_JET_SIZE.Name = "BUILD_MANAGEMENT_USER_JET_SIZE"
        Me.BUILD_MANAGEMENT_USER_JET_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_JET_SIZE.TabIndex = 2162
        Me.BUILD_MANAGEMENT_USER_JET_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_JET_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MOD_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MOD_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MOD_SIZE.Location = New System.Drawing.Point(200, 260)
        Me.BUILD_MANAGEMENT_USER_MOD_SIZE.Name = "BUILD_MANAGEMENT_USER_MOD_SIZE"
        Me.BUILD_MANAGEMENT_USER_MOD_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_MOD_SIZE.TabIndex = 2161
        Me.BUILD_MANAGEMENT_USER_MOD_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_MOD_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_LIV_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_LIV_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_LIV_SIZE.Location = New System.Drawing.Point(200, 240)
        Me.BUILD_MANAGEMENT_USER_LIV_SIZE.Name = "BUILD_MANAGEMENT_USER_LIV_SIZE"
        Me.BUILD_MANAGEMENT_USER_LIV_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_LIV_SIZE.TabIndex = 2160
        Me.BUILD_MANAGEMENT_USER_LIV_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_LIV_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_TRK_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_TRK_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_TRK_SIZE.Location = New System.Drawing.Point(200, 220)
        Me.BUILD_MANAGEMENT_USER_TRK_SIZE.Name = "BUILD_MANAGEMENT_USER_TRK_SIZE"
        Me.BUILD_MANAGEMENT_USER_TRK_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_TRK_SIZE.TabIndex = 2159
        Me.BUILD_MANAGEMENT_USER_TRK_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_TRK_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_SCS_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SCS_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SCS_SIZE.Location = New System.Drawing.Point(200, 200)
        Me.BUILD_MANAGEMENT_USER_SCS_SIZE.Name = "BUILD_MANAGEMENT_USER_SCS_SIZE"
        Me.BUILD_MANAGEMENT_USER_SCS_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_SCS_SIZE.TabIndex = 2158
        Me.BUILD_MANAGEMENT_USER_SCS_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_SCS_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MSN_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MSN_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MSN_SIZE.Location = New System.Drawing.Point(200, 180)
        Me.BUILD_MANAGEMENT_USER_MSN_SIZE.Name = "BUILD_MANAGEMENT_USER_MSN_SIZE"
        Me.BUILD_MANAGEMENT_USER_MSN_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_MSN_SIZE.TabIndex = 2157
        Me.BUILD_MANAGEMENT_USER_MSN_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_MSN_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_LOG_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_LOG_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_LOG_SIZE.Location = New System.Drawing.Point(200, 160)
        Me.BUILD_MANAGEMENT_USER_LOG_SIZE.Name = "BUILD_MANAGEMENT_USER_LOG_SIZE"
        Me.BUILD_MANAGEMENT_USER_LOG_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_LOG_SIZE.TabIndex = 2156
        Me.BUILD_MANAGEMENT_USER_LOG_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_LOG_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_MSH_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_MSH_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_MSH_SIZE.Location = New System.Drawing.Point(200, 140)
        Me.BUILD_MANAGEMENT_USER_MSH_SIZE.Name = "BUILD_MANAGEMENT_USER_MSH_SIZE"
        Me.BUILD_MANAGEMENT_USER_MSH_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_MSH_SIZE.TabIndex = 2155
        Me.BUILD_MANAGEMENT_USER_MSH_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_MSH_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_USER_SHD_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_SHD_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_SHD_SIZE.Location = New System.Drawing.Point(200, 120)
        Me.BUILD_MANAGEMENT_USER_SHD_SIZE.Name = "BUILD_MANAGEMENT_USER_SHD_SIZE"
        Me.BUILD_MANAGEMENT_USER_SHD_SIZE.Size = New System.Drawing.Size(80, 16)
        Me.BUILD_MANAGEMENT_USER_SHD_SIZE.TabIndex = 2154
        Me.BUILD_MANAGEMENT_USER_SHD_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_USER_SHD_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_DESTINATION_FOLDER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DESTINATION_FOLDER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DESTINATION_FOLDER.Location = New System.Drawing.Point(7, 558)
        Me.BUILD_MANAGEMENT_DESTINATION_FOLDER.Name = "BUILD_MANAGEMENT_DESTINATION_FOLDER"
        Me.BUILD_MANAGEMENT_DESTINATION_FOLDER.Size = New System.Drawing.Size(127, 18)
        Me.BUILD_MANAGEMENT_DESTINATION_FOLDER.TabIndex = 2151
        Me.BUILD_MANAGEMENT_DESTINATION_FOLDER.Text = "Destination Folder:"
        Me.BUILD_MANAGEMENT_DESTINATION_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleRight

        Me.BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER.Location = New System.Drawing.Point(7, 501)
        Me.BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER.Name = "BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER"
        Me.BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER.TabIndex = 2149
        Me.BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER.Text = "Manage Config Folders"
        '
        'BUILD_MANAGEMENT_BACKUP_SG_PATH
        '
        Me.BUILD_MANAGEMENT_BACKUP_SG_PATH.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_BACKUP_SG_PATH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_BACKUP_SG_PATH.Location = New System.Drawing.Point(7, 78)
        Me.BUILD_MANAGEMENT_BACKUP_SG_PATH.Name = "BUILD_MANAGEMENT_BACKUP_SG_PATH"
        Me.BUILD_MANAGEMENT_BACKUP_SG_PATH.Size = New System.Drawing.Size(475, 18)
        Me.BUILD_MANAGEMENT_BACKUP_SG_PATH.TabIndex = 2148
        Me.BUILD_MANAGEMENT_BACKUP_SG_PATH.Text = "Backup Folder Path:"
        '
        'BUILD_MANAGEMENT_USER_PROFILE_STATUS
        '
        Me.BUILD_MANAGEMENT_USER_PROFILE_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_PROFILE_STATUS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_USER_PROFILE_STATUS.Location = New System.Drawing.Point(7, 58)
        Me.BUILD_MANAGEMENT_USER_PROFILE_STATUS.Name = "BUILD_MANAGEMENT_USER_PROFILE_STATUS"
        Me.BUILD_MANAGEMENT_USER_PROFILE_STATUS.Size = New System.Drawing.Size(475, 18)
        Me.BUILD_MANAGEMENT_USER_PROFILE_STATUS.TabIndex = 2147
        Me.BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Status:"
        '
        'BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER
        '
        Me.BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER.Location = New System.Drawing.Point(7, 6)
        Me.BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER.Name = "BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER"
        Me.BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER.Size = New System.Drawing.Size(292, 18)
        Me.BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER.TabIndex = 2146
        Me.BUILD_MANAGEMENT_USER_PROFILE_LABEL_HEADER.Text = "User Profile / Saved Games Statistics"
        '
        'BUILD_MANAGEMENT_CONFIG_DEL_FOLDER
        '
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Location = New System.Drawing.Point(311, 585)
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Name = "BUILD_MANAGEMENT_CONFIG_DEL_FOLDER"
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Size = New System.Drawing.Size(78, 24)
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.TabIndex = 2145
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Text = "Delete"
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER, "Delete /Config/ Folder")
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.UseCompatibleTextRendering = True
        Me.BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.UseVisualStyleBackColor = True
        '
        'BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER
        '
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Location = New System.Drawing.Point(228, 585)
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Name = "BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER"
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Size = New System.Drawing.Size(78, 24)
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.TabIndex = 2144
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Text = "Backup"
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER, "Backup /Config/ Folder (Makes a copy w/ date-time stamp)")
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.UseCompatibleTextRendering = True
        Me.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.UseVisualStyleBackColor = True
        '
        'BUILD_MANAGEMENT_CONFIG_COPY_FOLDER
        '
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Location = New System.Drawing.Point(145, 585)
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Name = "BUILD_MANAGEMENT_CONFIG_COPY_FOLDER"
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Size = New System.Drawing.Size(78, 24)
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.TabIndex = 2143
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Text = "Copy"
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER, "Copy the /Config/ Folder from Source to Destination")
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.UseCompatibleTextRendering = True
        Me.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.UseVisualStyleBackColor = True
        '
        'BUILD_MANAGEMENT_DESTINATION_COMBOBOX
        '
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.AllowDrop = True
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.CausesValidation = False
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.FormattingEnabled = True
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.IsDerivedStyle = True
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.ItemHeight = 20
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Items.AddRange(New Object() {"DEFAULT", "480P", "720P", "1080P", "1440P", "2160P"})
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Location = New System.Drawing.Point(145, 554)
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Name = "BUILD_MANAGEMENT_DESTINATION_COMBOBOX"
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Size = New System.Drawing.Size(309, 26)
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.TabIndex = 2142
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.ThemeAuthor = "Narwin"
        Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_DESTINATION_COMBOBOX, "Your Destination /Config/ Folder")
        '
        'BUILD_MANAGEMENT_SOURCE_COMBOBOX
        '
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.AllowDrop = True
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.CausesValidation = False
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.FormattingEnabled = True
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.IsDerivedStyle = True
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.ItemHeight = 20
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.Items.AddRange(New Object() {"DEFAULT", "480P", "720P", "1080P", "1440P", "2160P"})
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.Location = New System.Drawing.Point(145, 525)
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.Name = "BUILD_MANAGEMENT_SOURCE_COMBOBOX"
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItemForeColor = System.Drawing.Color.White
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.Size = New System.Drawing.Size(309, 26)
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.TabIndex = 2141
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.ThemeAuthor = "Narwin"
        Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_SOURCE_COMBOBOX, "Your Source /Config/ Folder")
        '
        'BUILD_MANAGEMENT_USER_STATS_CHART
        '
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea12.BackColor = System.Drawing.Color.Transparent
        ChartArea12.Name = "ChartArea1"
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.ChartAreas.Add(ChartArea12)
        Legend12.AutoFitMinFontSize = 8
        Legend12.BackColor = System.Drawing.Color.LightGray
        Legend12.BackSecondaryColor = System.Drawing.Color.Transparent
        Legend12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend12.IsTextAutoFit = False
        Legend12.Name = "Legend_USER_SIZES"
        Legend12.Title = "User Profile Statistics"
        Legend12.TitleFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.Legends.Add(Legend12)
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.Location = New System.Drawing.Point(523, 20)
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.Name = "BUILD_MANAGEMENT_USER_STATS_CHART"
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.Size = New System.Drawing.Size(700, 460)
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.TabIndex = 2137
        Me.BUILD_MANAGEMENT_USER_STATS_CHART.TabStop = False
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_USER_STATS_CHART, "Build Size By Category")
        '
        'BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER
        '
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.ForeColor = System.Drawing.Color.Black
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.Location = New System.Drawing.Point(152, 30)
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.Name = "BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER"
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.Size = New System.Drawing.Size(140, 24)
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.TabIndex = 2099
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.Text = "SET BACKUP FOLDER"
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER, "Set a Local Backup folder for /Saved Games/ Items")
        Me.BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.UseVisualStyleBackColor = True
        '
        'BUILD_MANAGEMENT_SCANSG_DETAILS
        '
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BUILD_MANAGEMENT_SCANSG_DETAILS.ForeColor = System.Drawing.Color.Black

    End Sub
End Class
