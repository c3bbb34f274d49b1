Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Location = New System.Drawing.Point(485, 4)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Name = "HOME_BUILD_HIGHLIGHT_RIGHT_SERVER"
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Size = New System.Drawing.Size(13, 100)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.TabIndex = 1567
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Text = "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌"
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HOME_BUILD_HIGHLIGHT_LEFT_SERVER
        '
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.BackColor = System.Drawing.Color.Transparent
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Location = New System.Drawing.Point(4, 4)
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Name = "HOME_BUILD_HIGHLIGHT_LEFT_SERVER"
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Size = New System.Drawing.Size(13, 100)
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.TabIndex = 1566
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Text = "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌"
        Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HOME_SLOT7_BUTTON
        '
        Me.HOME_SLOT7_BUTTON.BackgroundImage = My.Resources.Resources.SERV_BANNER
        Me.HOME_SLOT7_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT7_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT7_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT7_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT7_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT7_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT7_BUTTON.Location = New System.Drawing.Point(18, 6)
        Me.HOME_SLOT7_BUTTON.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.HOME_SLOT7_BUTTON.Name = "HOME_SLOT7_BUTTON"
        Me.HOME_SLOT7_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT7_BUTTON.TabIndex = 1056
        Me.HOME_SLOT7_BUTTON.Text = resources.GetString("HOME_SLOT7_BUTTON.Text")
        Me.HOME_SLOT7_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT7_BUTTON, "Select Server Slot #1, Right Click to Configure")
        Me.HOME_SLOT7_BUTTON.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_VERSIONS_SERVERS
        '
        Me.TAB_CONTROL_VERSIONS_SERVERS.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.TAB_CONTROL_VERSIONS_SERVERS.AnimateTime = 200
        Me.TAB_CONTROL_VERSIONS_SERVERS.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CONTROL_VERSIONS_SERVERS.Controls.Add(Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS)
        Me.TAB_CONTROL_VERSIONS_SERVERS.Controls.Add(Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS)
        Me.TAB_CONTROL_VERSIONS_SERVERS.Controls.Add(Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE)
        Me.TAB_CONTROL_VERSIONS_SERVERS.Cursor = System.Windows.Forms.Cursors.Default
        Me.TAB_CONTROL_VERSIONS_SERVERS.IsDerivedStyle = True
        Me.TAB_CONTROL_VERSIONS_SERVERS.ItemSize = New System.Drawing.Size(100, 38)
        Me.TAB_CONTROL_VERSIONS_SERVERS.Location = New System.Drawing.Point(525, 406)
        Me.TAB_CONTROL_VERSIONS_SERVERS.Name = "TAB_CONTROL_VERSIONS_SERVERS"
        Me.TAB_CONTROL_VERSIONS_SERVERS.SelectedIndex = 0
        Me.TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = System.Drawing.Color.White
        Me.TAB_CONTROL_VERSIONS_SERVERS.Size = New System.Drawing.Size(709, 251)
        Me.TAB_CONTROL_VERSIONS_SERVERS.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TAB_CONTROL_VERSIONS_SERVERS.Speed = 100
        Me.TAB_CONTROL_VERSIONS_SERVERS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_VERSIONS_SERVERS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_VERSIONS_SERVERS.TabIndex = 911
        Me.TAB_CONTROL_VERSIONS_SERVERS.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.TAB_CONTROL_VERSIONS_SERVERS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_VERSIONS_SERVERS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_VERSIONS_SERVERS.UnselectedTextColor = System.Drawing.Color.Gray
        Me.TAB_CONTROL_VERSIONS_SERVERS.UseAnimation = False
        '
        'TAB_CONTROL_VERSIONS_SERVERS_VERSIONS
        '
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.Controls.Add(Me.HOME_TELDEVIK_VERSIONS_DATA)
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.Controls.Add(Me.HOME_VERSIONS_DATA)
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.Font = Nothing
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.ImageIndex = 0
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.ImageKey = Nothing
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.IsDerivedStyle = True
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.Name = "TAB_CONTROL_VERSIONS_SERVERS_VERSIONS"
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.Size = New System.Drawing.Size(701, 205)
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.TabIndex = 0
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.Text = "Latest DCS | TELDEVIK App Versions"
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.ToolTipText = Nothing
        '
        'HOME_TELDEVIK_VERSIONS_DATA
        '
        Me.HOME_TELDEVIK_VERSIONS_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_TELDEVIK_VERSIONS_DATA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_TELDEVIK_VERSIONS_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_TELDEVIK_VERSIONS_DATA.Location = New System.Drawing.Point(350, 0)
        Me.HOME_TELDEVIK_VERSIONS_DATA.Name = "HOME_TELDEVIK_VERSIONS_DATA"
        Me.HOME_TELDEVIK_VERSIONS_DATA.Size = New System.Drawing.Size(336, 202)
        Me.HOME_TELDEVIK_VERSIONS_DATA.TabIndex = 1576
        Me.HOME_TELDEVIK_VERSIONS_DATA.Text = "Latest Public TELDEVIK DCS Updater Utility Versions:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ">> DCS Updater/Launcher Utility Version:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ">> DCS Updater/Launcher Utility Bu" &
    "ild:"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_TELDEVIK_VERSIONS_DATA, "Latest versions available, Click to refresh")
        '
        'HOME_VERSIONS_DATA
        '
        Me.HOME_VERSIONS_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_VERSIONS_DATA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_VERSIONS_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_VERSIONS_DATA.Location = New System.Drawing.Point(0, 0)
        Me.HOME_VERSIONS_DATA.Name = "HOME_VERSIONS_DATA"
        Me.HOME_VERSIONS_DATA.Size = New System.Drawing.Size(336, 202)
        Me.HOME_VERSIONS_DATA.TabIndex = 1575
        Me.HOME_VERSIONS_DATA.Text = resources.GetString("HOME_VERSIONS_DATA.Text")
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_VERSIONS_DATA, "Latest versions available, Click to refresh")
        '
        'TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS
        '
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.Controls.Add(Me.HOME_TELDEVIK_SERVERS_DATA)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.Controls.Add(Me.HOME_SERVERS_DATA)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.Font = Nothing
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.ImageIndex = 0
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.ImageKey = Nothing
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.IsDerivedStyle = True
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.Name = "TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS"
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.Size = New System.Drawing.Size(701, 205)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.TabIndex = 2
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.Text = "Network | Servers Status"
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.ToolTipText = Nothing
        '
        'HOME_TELDEVIK_SERVERS_DATA
        '
        Me.HOME_TELDEVIK_SERVERS_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_TELDEVIK_SERVERS_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_TELDEVIK_SERVERS_DATA.Location = New System.Drawing.Point(350, 0)
        Me.HOME_TELDEVIK_SERVERS_DATA.Name = "HOME_TELDEVIK_SERVERS_DATA"
        Me.HOME_TELDEVIK_SERVERS_DATA.Size = New System.Drawing.Size(322, 185)
        Me.HOME_TELDEVIK_SERVERS_DATA.TabIndex = 1577
        Me.HOME_TELDEVIK_SERVERS_DATA.Text = "External Network:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ED Master Update Server:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CDN Update Server:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TELDEVIK" &
    " Server:"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_TELDEVIK_SERVERS_DATA, "TellaTo Simulations Server Status, Click to Refresh")
        '
        'HOME_SERVERS_DATA
        '
        Me.HOME_SERVERS_DATA.BackColor = System.Drawing.Color.Transparent
        Me.HOME_SERVERS_DATA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_SERVERS_DATA.Location = New System.Drawing.Point(0, 0)
        Me.HOME_SERVERS_DATA.Name = "HOME_SERVERS_DATA"
        Me.HOME_SERVERS_DATA.Size = New System.Drawing.Size(322, 185)
        Me.HOME_SERVERS_DATA.TabIndex = 1576
        Me.HOME_SERVERS_DATA.Text = "External Network:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ED Master Update Server:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CDN Update Server:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TELDEVIK" &
    " Server:"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SERVERS_DATA, "Network & Eagle Dynamics Server Status, Click to refresh")
        '
        'TAB_CONTROL_VERSIONS_SERVERS_CONSOLE
        '
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.Controls.Add(Me.HOME_LOG_TEXTBOX)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.Font = Nothing
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.ImageIndex = 0
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.ImageKey = Nothing
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.IsDerivedStyle = True
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.Name = "TAB_CONTROL_VERSIONS_SERVERS_CONSOLE"
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.Size = New System.Drawing.Size(701, 205)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.TabIndex = 1
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.Text = "Application Log | Console"
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.ThemeName = "MetroLight"
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.ToolTipText = Nothing
        '
        'HOME_LOG_TEXTBOX
        '
        Me.HOME_LOG_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HOME_LOG_TEXTBOX.Font = New System.Drawing.Font("Consolas", 8.0!)
        Me.HOME_LOG_TEXTBOX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HOME_LOG_TEXTBOX.Location = New System.Drawing.Point(0, 0)
        Me.HOME_LOG_TEXTBOX.Multiline = True
        Me.HOME_LOG_TEXTBOX.Name = "HOME_LOG_TEXTBOX"
        Me.HOME_LOG_TEXTBOX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HOME_LOG_TEXTBOX.Size = New System.Drawing.Size(696, 205)
        Me.HOME_LOG_TEXTBOX.TabIndex = 1268
        Me.HOME_LOG_TEXTBOX.TabStop = False
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LOG_TEXTBOX, "Console / Log, Right click for more options.")
        Me.HOME_LOG_TEXTBOX.WordWrap = False
        '
        'HOME_LOGBOOK_RICHTEXT_BOX
        '
        Me.HOME_LOGBOOK_RICHTEXT_BOX.Location = New System.Drawing.Point(1187, 563)
        Me.HOME_LOGBOOK_RICHTEXT_BOX.Name = "HOME_LOGBOOK_RICHTEXT_BOX"
        Me.HOME_LOGBOOK_RICHTEXT_BOX.Size = New System.Drawing.Size(23, 23)
        Me.HOME_LOGBOOK_RICHTEXT_BOX.TabIndex = 1336
        Me.HOME_LOGBOOK_RICHTEXT_BOX.TabStop = False
        Me.HOME_LOGBOOK_RICHTEXT_BOX.Text = ""
        Me.HOME_LOGBOOK_RICHTEXT_BOX.Visible = False
        '
        'HOME_PRESET_DATA_CLEAN_TEXTBOX
        '
        Me.HOME_PRESET_DATA_CLEAN_TEXTBOX.Location = New System.Drawing.Point(1187, 587)
        Me.HOME_PRESET_DATA_CLEAN_TEXTBOX.Name = "HOME_PRESET_DATA_CLEAN_TEXTBOX"
        Me.HOME_PRESET_DATA_CLEAN_TEXTBOX.Size = New System.Drawing.Size(23, 23)
        Me.HOME_PRESET_DATA_CLEAN_TEXTBOX.TabIndex = 1132
        Me.HOME_PRESET_DATA_CLEAN_TEXTBOX.TabStop = False
        Me.HOME_PRESET_DATA_CLEAN_TEXTBOX.Visible = False
        '
        'HOME_HTML_CLEAN_STG2_TEXTBOX
        '
        Me.HOME_HTML_CLEAN_STG2_TEXTBOX.Location = New System.Drawing.Point(1187, 634)
        Me.HOME_HTML_CLEAN_STG2_TEXTBOX.Name = "HOME_HTML_CLEAN_STG2_TEXTBOX"
        Me.HOME_HTML_CLEAN_STG2_TEXTBOX.Size = New System.Drawing.Size(23, 23)
        Me.HOME_HTML_CLEAN_STG2_TEXTBOX.TabIndex = 1101
        Me.HOME_HTML_CLEAN_STG2_TEXTBOX.TabStop = False
        Me.HOME_HTML_CLEAN_STG2_TEXTBOX.Visible = False
        '
        'HOME_HTML_CLEAN_STG1_TEXTBOX
        '
        Me.HOME_HTML_CLEAN_STG1_TEXTBOX.Location = New System.Drawing.Point(1187, 610)
        Me.HOME_HTML_CLEAN_STG1_TEXTBOX.Name = "HOME_HTML_CLEAN_STG1_TEXTBOX"
        Me.HOME_HTML_CLEAN_STG1_TEXTBOX.Size = New System.Drawing.Size(23, 23)
        Me.HOME_HTML_CLEAN_STG1_TEXTBOX.TabIndex = 1100
        Me.HOME_HTML_CLEAN_STG1_TEXTBOX.TabStop = False
        Me.HOME_HTML_CLEAN_STG1_TEXTBOX.Visible = False
        '
        'TAB_CONTROL_MAIN_BUILD_MANAGE
        '
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Controls.Add(Me.TAB_CONTROL_BUILD_MGMNT)
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Font = Nothing
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Name = "TAB_CONTROL_MAIN_BUILD_MANAGE"
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Size = New System.Drawing.Size(1234, 666)
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.TabIndex = 8
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.Text = "Build Statistics"
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ToolTipText = Nothing
        '
        'TAB_CONTROL_BUILD_MGMNT
        '
        Me.TAB_CONTROL_BUILD_MGMNT.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.TAB_CONTROL_BUILD_MGMNT.AnimateTime = 200
        Me.TAB_CONTROL_BUILD_MGMNT.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CONTROL_BUILD_MGMNT.Controls.Add(Me.TAB_CONTROL_BUILD_MGMENT_SIM)
        Me.TAB_CONTROL_BUILD_MGMNT.Controls.Add(Me.TAB_CONTROL_BUILD_MGMENT_SG)
        Me.TAB_CONTROL_BUILD_MGMNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAB_CONTROL_BUILD_MGMNT.IsDerivedStyle = True
        Me.TAB_CONTROL_BUILD_MGMNT.ItemSize = New System.Drawing.Size(100, 38)
        Me.TAB_CONTROL_BUILD_MGMNT.Location = New System.Drawing.Point(0, 0)
        Me.TAB_CONTROL_BUILD_MGMNT.Name = "TAB_CONTROL_BUILD_MGMNT"
        Me.TAB_CONTROL_BUILD_MGMNT.SelectedIndex = 0
        Me.TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = System.Drawing.Color.White
        Me.TAB_CONTROL_BUILD_MGMNT.Size = New System.Drawing.Size(1237, 663)
        Me.TAB_CONTROL_BUILD_MGMNT.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TAB_CONTROL_BUILD_MGMNT.Speed = 100
        Me.TAB_CONTROL_BUILD_MGMNT.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_BUILD_MGMNT.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_BUILD_MGMNT.TabIndex = 2046
        Me.TAB_CONTROL_BUILD_MGMNT.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.TAB_CONTROL_BUILD_MGMNT.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_BUILD_MGMNT.ThemeName = "MetroLight"
        Me.TAB_CONTROL_BUILD_MGMNT.UnselectedTextColor = System.Drawing.Color.Gray
        Me.TAB_CONTROL_BUILD_MGMNT.UseAnimation = False
        '
        'TAB_CONTROL_BUILD_MGMENT_SIM
        '
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_DISC_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TECH_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_ASST_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_FCS_JETS_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_HELO_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_PROP_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_JETS_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_CP_MODULES_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TH_MODULES_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TN_MODULES_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_AC_MODULES_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_MODULES_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_CORE_FILES_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DIVIDER_003)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DIVIDER_002)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_DISC_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TECH_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_ASST_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_FCS_JETS_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_HELO_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_PROP_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_JETS_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TOTL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_UNLC)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_UTIL)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_DISC)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_CAMP)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TECH)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_ASST)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TRRN)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_FCS_JETS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_HELO)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_PROP)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_JETS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_MODULE_LABEL_HEADER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_CP_PERCENT)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TH_PERCENT)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TN_PERCENT)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_AC_PERCENT)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TOTAL_PERCENT)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_CORE_PERCENT)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_INSTALL_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_CP_MODULES_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TH_MODULES_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TN_MODULES_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_AC_MODULES_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_MODULES_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_CORE_FILES_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_SCAN_STATUS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_SIM_LABEL_HEADER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGE_MANAGE_MODULES)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGE_SCAN_DETAILS)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DIVIDER_001)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_BUILD_STATS_CHART)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_DISC_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_CAMP_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TECH_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_ASST_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_TRRN_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_FCS_JETS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_HELO_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_PROP_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_JETS_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_UTIL_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Controls.Add(Me.BUILD_MANAGEMENT_DCS_UNLC_PER)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Name = "TAB_CONTROL_BUILD_MGMENT_SIM"
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Size = New System.Drawing.Size(1229, 617)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.TabIndex = 0
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.Text = "Simulator / Core Files"
        '
        'BUILD_MANAGEMENT_DCS_TOTL_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL.Location = New System.Drawing.Point(5, 530)
        Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL.Name = "BUILD_MANAGEMENT_DCS_TOTL_LABEL"
        Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL.TabIndex = 2149
        Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL.Text = "Total Modules Installed Installed:"
        Me.BUILD_MANAGEMENT_DCS_TOTL_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_UNLC_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL.Location = New System.Drawing.Point(5, 510)
        Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL.Name = "BUILD_MANAGEMENT_DCS_UNLC_LABEL"
        Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL.TabIndex = 2148
        Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL.Text = "Unlicensed Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_UNLC_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_UTIL_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL.Location = New System.Drawing.Point(5, 490)
        Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL.Name = "BUILD_MANAGEMENT_DCS_UTIL_LABEL"
        Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL.TabIndex = 2147
        Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL.Text = "Utility Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_UTIL_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_DISC_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_DISC_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_DISC_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_DISC_LABEL.Location = New System.Drawing.Point(5, 470)
        Me.BUILD_MANAGEMENT_DCS_DISC_LABEL.Name = "BUILD_MANAGEMENT_DCS_DISC_LABEL"
        Me.BUILD_MANAGEMENT_DCS_DISC_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_DISC_LABEL.TabIndex = 2146
        Me.BUILD_MANAGEMENT_DCS_DISC_LABEL.Text = "Discontinued Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_DISC_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_CAMP_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL.Location = New System.Drawing.Point(5, 450)
        Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL.Name = "BUILD_MANAGEMENT_DCS_CAMP_LABEL"
        Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL.TabIndex = 2145
        Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL.Text = "DLC Campaign Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_CAMP_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_TECH_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_TECH_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TECH_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TECH_LABEL.Location = New System.Drawing.Point(5, 430)
        Me.BUILD_MANAGEMENT_DCS_TECH_LABEL.Name = "BUILD_MANAGEMENT_DCS_TECH_LABEL"
        Me.BUILD_MANAGEMENT_DCS_TECH_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_TECH_LABEL.TabIndex = 2144
        Me.BUILD_MANAGEMENT_DCS_TECH_LABEL.Text = "DCS Technology Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_TECH_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_ASST_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_ASST_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_ASST_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_ASST_LABEL.Location = New System.Drawing.Point(5, 410)
        Me.BUILD_MANAGEMENT_DCS_ASST_LABEL.Name = "BUILD_MANAGEMENT_DCS_ASST_LABEL"
        Me.BUILD_MANAGEMENT_DCS_ASST_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_ASST_LABEL.TabIndex = 2143
        Me.BUILD_MANAGEMENT_DCS_ASST_LABEL.Text = "DCS Asset Pack Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_ASST_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_TRRN_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL.Location = New System.Drawing.Point(5, 390)
        Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL.Name = "BUILD_MANAGEMENT_DCS_TRRN_LABEL"
        Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL.TabIndex = 2142
        Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL.Text = "DCS Theater / Terrain Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_TRRN_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_FCS_JETS_LABEL
        '
        Me.BUILD_MANAGEMENT_FCS_JETS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_FCS_JETS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_FCS_JETS_LABEL.Location = New System.Drawing.Point(5, 370)
        Me.BUILD_MANAGEMENT_FCS_JETS_LABEL.Name = "BUILD_MANAGEMENT_FCS_JETS_LABEL"
        Me.BUILD_MANAGEMENT_FCS_JETS_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_FCS_JETS_LABEL.TabIndex = 2141
        Me.BUILD_MANAGEMENT_FCS_JETS_LABEL.Text = "FCS Jet Aircraft Modules Installed:"
        Me.BUILD_MANAGEMENT_FCS_JETS_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_HELO_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_HELO_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_HELO_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_HELO_LABEL.Location = New System.Drawing.Point(5, 350)
        Me.BUILD_MANAGEMENT_DCS_HELO_LABEL.Name = "BUILD_MANAGEMENT_DCS_HELO_LABEL"
        Me.BUILD_MANAGEMENT_DCS_HELO_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_HELO_LABEL.TabIndex = 2140
        Me.BUILD_MANAGEMENT_DCS_HELO_LABEL.Text = "DCS Rotary Wing Aircraft Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_HELO_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_PROP_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_PROP_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_PROP_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_PROP_LABEL.Location = New System.Drawing.Point(5, 330)
        Me.BUILD_MANAGEMENT_DCS_PROP_LABEL.Name = "BUILD_MANAGEMENT_DCS_PROP_LABEL"
        Me.BUILD_MANAGEMENT_DCS_PROP_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_PROP_LABEL.TabIndex = 2139
        Me.BUILD_MANAGEMENT_DCS_PROP_LABEL.Text = "DCS Propeller Aircraft Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_PROP_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_JETS_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_JETS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_JETS_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_JETS_LABEL.Location = New System.Drawing.Point(5, 310)
        Me.BUILD_MANAGEMENT_DCS_JETS_LABEL.Name = "BUILD_MANAGEMENT_DCS_JETS_LABEL"
        Me.BUILD_MANAGEMENT_DCS_JETS_LABEL.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_MANAGEMENT_DCS_JETS_LABEL.TabIndex = 2138
        Me.BUILD_MANAGEMENT_DCS_JETS_LABEL.Text = "DCS Jet Aircraft Modules Installed:"
        Me.BUILD_MANAGEMENT_DCS_JETS_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_INSTALL_LABEL
        '
        Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL.Location = New System.Drawing.Point(15, 260)
        Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL.Name = "BUILD_MANAGEMENT_DCS_INSTALL_LABEL"
        Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL.Size = New System.Drawing.Size(165, 18)
        Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL.TabIndex = 2137
        Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL.Text = "DCS Folder Total:"
        Me.BUILD_MANAGEMENT_DCS_INSTALL_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_CP_MODULES_LABEL
        '
        Me.BUILD_MANAGEMENT_CP_MODULES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_CP_MODULES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_CP_MODULES_LABEL.Location = New System.Drawing.Point(15, 213)
        Me.BUILD_MANAGEMENT_CP_MODULES_LABEL.Name = "BUILD_MANAGEMENT_CP_MODULES_LABEL"
        Me.BUILD_MANAGEMENT_CP_MODULES_LABEL.Size = New System.Drawing.Size(165, 18)
        Me.BUILD_MANAGEMENT_CP_MODULES_LABEL.TabIndex = 2136
        Me.BUILD_MANAGEMENT_CP_MODULES_LABEL.Text = "Campaign Modules:"
        Me.BUILD_MANAGEMENT_CP_MODULES_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_TH_MODULES_LABEL
        '
        Me.BUILD_MANAGEMENT_TH_MODULES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TH_MODULES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TH_MODULES_LABEL.Location = New System.Drawing.Point(15, 194)
        Me.BUILD_MANAGEMENT_TH_MODULES_LABEL.Name = "BUILD_MANAGEMENT_TH_MODULES_LABEL"
        Me.BUILD_MANAGEMENT_TH_MODULES_LABEL.Size = New System.Drawing.Size(165, 18)
        Me.BUILD_MANAGEMENT_TH_MODULES_LABEL.TabIndex = 2135
        Me.BUILD_MANAGEMENT_TH_MODULES_LABEL.Text = "Technology Modules:"
        Me.BUILD_MANAGEMENT_TH_MODULES_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_TN_MODULES_LABEL
        '
        Me.BUILD_MANAGEMENT_TN_MODULES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TN_MODULES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TN_MODULES_LABEL.Location = New System.Drawing.Point(15, 175)
        Me.BUILD_MANAGEMENT_TN_MODULES_LABEL.Name = "BUILD_MANAGEMENT_TN_MODULES_LABEL"
        Me.BUILD_MANAGEMENT_TN_MODULES_LABEL.Size = New System.Drawing.Size(165, 18)
        Me.BUILD_MANAGEMENT_TN_MODULES_LABEL.TabIndex = 2134
        Me.BUILD_MANAGEMENT_TN_MODULES_LABEL.Text = "Terrain Modules:"
        Me.BUILD_MANAGEMENT_TN_MODULES_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_AC_MODULES_LABEL
        '
        Me.BUILD_MANAGEMENT_AC_MODULES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_AC_MODULES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_AC_MODULES_LABEL.Location = New System.Drawing.Point(15, 156)
        Me.BUILD_MANAGEMENT_AC_MODULES_LABEL.Name = "BUILD_MANAGEMENT_AC_MODULES_LABEL"
        Me.BUILD_MANAGEMENT_AC_MODULES_LABEL.Size = New System.Drawing.Size(165, 18)
        Me.BUILD_MANAGEMENT_AC_MODULES_LABEL.TabIndex = 2133
        Me.BUILD_MANAGEMENT_AC_MODULES_LABEL.Text = "Aircraft Modules:"
        Me.BUILD_MANAGEMENT_AC_MODULES_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_MODULES_LABEL
        '
        Me.BUILD_MANAGEMENT_MODULES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_MODULES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_MODULES_LABEL.Location = New System.Drawing.Point(15, 118)
        Me.BUILD_MANAGEMENT_MODULES_LABEL.Name = "BUILD_MANAGEMENT_MODULES_LABEL"
        Me.BUILD_MANAGEMENT_MODULES_LABEL.Size = New System.Drawing.Size(165, 18)
        Me.BUILD_MANAGEMENT_MODULES_LABEL.TabIndex = 2132
        Me.BUILD_MANAGEMENT_MODULES_LABEL.Text = "Total Modules:"
        Me.BUILD_MANAGEMENT_MODULES_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_CORE_FILES_LABEL
        '
        Me.BUILD_MANAGEMENT_CORE_FILES_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_CORE_FILES_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_CORE_FILES_LABEL.Location = New System.Drawing.Point(15, 99)
        Me.BUILD_MANAGEMENT_CORE_FILES_LABEL.Name = "BUILD_MANAGEMENT_CORE_FILES_LABEL"
        Me.BUILD_MANAGEMENT_CORE_FILES_LABEL.Size = New System.Drawing.Size(165, 18)
        Me.BUILD_MANAGEMENT_CORE_FILES_LABEL.TabIndex = 2131
        Me.BUILD_MANAGEMENT_CORE_FILES_LABEL.Text = "Core Files:"
        Me.BUILD_MANAGEMENT_CORE_FILES_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL
        '
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL.Location = New System.Drawing.Point(15, 80)
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL.Name = "BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL"
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL.Size = New System.Drawing.Size(165, 18)
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL.TabIndex = 2130
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL.Text = "Terrain Shader Cache:"
        Me.BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DIVIDER_003
        '
        Me.BUILD_MANAGEMENT_DIVIDER_003.IsDerivedStyle = True
        Me.BUILD_MANAGEMENT_DIVIDER_003.Location = New System.Drawing.Point(405, 315)
        Me.BUILD_MANAGEMENT_DIVIDER_003.Name = "BUILD_MANAGEMENT_DIVIDER_003"
        Me.BUILD_MANAGEMENT_DIVIDER_003.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.BUILD_MANAGEMENT_DIVIDER_003.Size = New System.Drawing.Size(4, 210)
        Me.BUILD_MANAGEMENT_DIVIDER_003.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_MANAGEMENT_DIVIDER_003.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.BUILD_MANAGEMENT_DIVIDER_003.TabIndex = 2127
        Me.BUILD_MANAGEMENT_DIVIDER_003.TabStop = False
        Me.BUILD_MANAGEMENT_DIVIDER_003.ThemeAuthor = "Narwin"
        Me.BUILD_MANAGEMENT_DIVIDER_003.ThemeName = "MetroLight"
        Me.BUILD_MANAGEMENT_DIVIDER_003.Thickness = 1
        '
        'BUILD_MANAGEMENT_DIVIDER_002
        '
        Me.BUILD_MANAGEMENT_DIVIDER_002.IsDerivedStyle = True
        Me.BUILD_MANAGEMENT_DIVIDER_002.Location = New System.Drawing.Point(335, 315)
        Me.BUILD_MANAGEMENT_DIVIDER_002.Name = "BUILD_MANAGEMENT_DIVIDER_002"
        Me.BUILD_MANAGEMENT_DIVIDER_002.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.BUILD_MANAGEMENT_DIVIDER_002.Size = New System.Drawing.Size(4, 210)
        Me.BUILD_MANAGEMENT_DIVIDER_002.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_MANAGEMENT_DIVIDER_002.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.BUILD_MANAGEMENT_DIVIDER_002.TabIndex = 2117
        Me.BUILD_MANAGEMENT_DIVIDER_002.TabStop = False
        Me.BUILD_MANAGEMENT_DIVIDER_002.ThemeAuthor = "Narwin"
        Me.BUILD_MANAGEMENT_DIVIDER_002.ThemeName = "MetroLight"
        Me.BUILD_MANAGEMENT_DIVIDER_002.Thickness = 1
        '
        'BUILD_MANAGEMENT_DCS_UNLC_SIZE
        '
        Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE.Location = New System.Drawing.Point(415, 510)
        Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE.Name = "BUILD_MANAGEMENT_DCS_UNLC_SIZE"
        Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE.TabIndex = 2116
        Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_UNLC_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_UTIL_SIZE
        '
        Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE.Location = New System.Drawing.Point(415, 490)
        Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE.Name = "BUILD_MANAGEMENT_DCS_UTIL_SIZE"
        Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE.TabIndex = 2115
        Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_UTIL_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_DISC_SIZE
        '
        Me.BUILD_MANAGEMENT_DCS_DISC_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_DISC_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_DISC_SIZE.Location = New System.Drawing.Point(415, 470)
        Me.BUILD_MANAGEMENT_DCS_DISC_SIZE.Name = "BUILD_MANAGEMENT_DCS_DISC_SIZE"
        Me.BUILD_MANAGEMENT_DCS_DISC_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_DISC_SIZE.TabIndex = 2114
        Me.BUILD_MANAGEMENT_DCS_DISC_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_DISC_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_CAMP_SIZE
        '
        Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE.Location = New System.Drawing.Point(415, 450)
        Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE.Name = "BUILD_MANAGEMENT_DCS_CAMP_SIZE"
        Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE.TabIndex = 2113
        Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_CAMP_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_TECH_SIZE
        '
        Me.BUILD_MANAGEMENT_DCS_TECH_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TECH_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TECH_SIZE.Location = New System.Drawing.Point(415, 430)
        Me.BUILD_MANAGEMENT_DCS_TECH_SIZE.Name = "BUILD_MANAGEMENT_DCS_TECH_SIZE"
        Me.BUILD_MANAGEMENT_DCS_TECH_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_TECH_SIZE.TabIndex = 2112
        Me.BUILD_MANAGEMENT_DCS_TECH_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_TECH_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_ASST_SIZE
        '
        Me.BUILD_MANAGEMENT_DCS_ASST_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_ASST_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_ASST_SIZE.Location = New System.Drawing.Point(415, 410)
        Me.BUILD_MANAGEMENT_DCS_ASST_SIZE.Name = "BUILD_MANAGEMENT_DCS_ASST_SIZE"
        Me.BUILD_MANAGEMENT_DCS_ASST_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_ASST_SIZE.TabIndex = 2111
        Me.BUILD_MANAGEMENT_DCS_ASST_SIZE.Text = "0.00 GB"
        Me.BUILD_MANAGEMENT_DCS_ASST_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BUILD_MANAGEMENT_DCS_TRRN_SIZE
        '
        Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE.BackColor = System.Drawing.Color.Transparent
        Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE.Location = New System.Drawing.Point(415, 390)
        Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE.Name = "BUILD_MANAGEMENT_DCS_TRRN_SIZE"
        Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE.Size = New System.Drawing.Size(78, 16)
        Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE.TabIndex = 2110
        Me.BUILD_MANAGEMENT_DCS_TRRN_SIZE.Text = "0.00 GB"
    End Sub

End Class
