Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart57()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        '
        'TAB_CONTROL_MAIN_ABOUT
        '
        Me.TAB_CONTROL_MAIN_ABOUT.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_ABOUT.ToolTipText = Nothing
        '
        'Button_ABOUT_EDFORUMS
        '
        Me.Button_ABOUT_EDFORUMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ABOUT_EDFORUMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ABOUT_EDFORUMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ABOUT_EDFORUMS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ABOUT_EDFORUMS.ForeColor = System.Drawing.Color.Black
        Me.Button_ABOUT_EDFORUMS.Image = My.Resources.Resources.ED_UPDATER_DEF
        Me.Button_ABOUT_EDFORUMS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ABOUT_EDFORUMS.Location = New System.Drawing.Point(678, 135)
        Me.Button_ABOUT_EDFORUMS.Name = "Button_ABOUT_EDFORUMS"
        Me.Button_ABOUT_EDFORUMS.Size = New System.Drawing.Size(110, 20)
        Me.Button_ABOUT_EDFORUMS.TabIndex = 1177
        Me.Button_ABOUT_EDFORUMS.Text = "ED Forums"
        Me.Button_ABOUT_EDFORUMS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_ABOUT_EDFORUMS, "Launches ED Forum Page for App Discussion")
        Me.Button_ABOUT_EDFORUMS.UseCompatibleTextRendering = True
        Me.Button_ABOUT_EDFORUMS.UseVisualStyleBackColor = True
        '
        'Button_ABOUT_FACEBOOK
        '
        Me.Button_ABOUT_FACEBOOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ABOUT_FACEBOOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ABOUT_FACEBOOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ABOUT_FACEBOOK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ABOUT_FACEBOOK.ForeColor = System.Drawing.Color.Black
        Me.Button_ABOUT_FACEBOOK.Image = My.Resources.Resources.FB_ICON
        Me.Button_ABOUT_FACEBOOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ABOUT_FACEBOOK.Location = New System.Drawing.Point(563, 135)
        Me.Button_ABOUT_FACEBOOK.Name = "Button_ABOUT_FACEBOOK"
        Me.Button_ABOUT_FACEBOOK.Size = New System.Drawing.Size(110, 20)
        Me.Button_ABOUT_FACEBOOK.TabIndex = 1176
        Me.Button_ABOUT_FACEBOOK.Text = "Facebook"
        Me.Button_ABOUT_FACEBOOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_ABOUT_FACEBOOK, "Launches TELDEVIK Facebook Page")
        Me.Button_ABOUT_FACEBOOK.UseCompatibleTextRendering = True
        Me.Button_ABOUT_FACEBOOK.UseVisualStyleBackColor = True
        '
        'PictureBox_DULU_LOGO
        '
        Me.PictureBox_DULU_LOGO.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_DULU_LOGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox_DULU_LOGO.Image = My.Resources.Resources.DULU_LOGO_2023A
        Me.PictureBox_DULU_LOGO.Location = New System.Drawing.Point(468, 0)
        Me.PictureBox_DULU_LOGO.Name = "PictureBox_DULU_LOGO"
        Me.PictureBox_DULU_LOGO.Size = New System.Drawing.Size(300, 110)
        Me.PictureBox_DULU_LOGO.TabIndex = 1175
        Me.PictureBox_DULU_LOGO.TabStop = False
        '
        'Button_ABOUT_DONATE
        '
        Me.Button_ABOUT_DONATE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ABOUT_DONATE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ABOUT_DONATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ABOUT_DONATE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ABOUT_DONATE.ForeColor = System.Drawing.Color.Black
        Me.Button_ABOUT_DONATE.Image = CType(resources.GetObject("Button_ABOUT_DONATE.Image"), System.Drawing.Image)
        Me.Button_ABOUT_DONATE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ABOUT_DONATE.Location = New System.Drawing.Point(448, 135)
        Me.Button_ABOUT_DONATE.Name = "Button_ABOUT_DONATE"
        Me.Button_ABOUT_DONATE.Size = New System.Drawing.Size(110, 20)
        Me.Button_ABOUT_DONATE.TabIndex = 1174
        Me.Button_ABOUT_DONATE.Text = "Donate"
        Me.Button_ABOUT_DONATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_ABOUT_DONATE, "Launches Paypal Donate Page")
        Me.Button_ABOUT_DONATE.UseCompatibleTextRendering = True
        Me.Button_ABOUT_DONATE.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_ABOUT_CREDITS
        '
        Me.MetroSetLabel_ABOUT_CREDITS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_ABOUT_CREDITS.IsDerivedStyle = True
        Me.MetroSetLabel_ABOUT_CREDITS.Location = New System.Drawing.Point(158, 382)
        Me.MetroSetLabel_ABOUT_CREDITS.Name = "MetroSetLabel_ABOUT_CREDITS"
        Me.MetroSetLabel_ABOUT_CREDITS.Size = New System.Drawing.Size(920, 272)
        Me.MetroSetLabel_ABOUT_CREDITS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_ABOUT_CREDITS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_ABOUT_CREDITS.TabIndex = 1173
        Me.MetroSetLabel_ABOUT_CREDITS.Text = resources.GetString("MetroSetLabel_ABOUT_CREDITS.Text")
        Me.MetroSetLabel_ABOUT_CREDITS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MetroSetLabel_ABOUT_CREDITS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_ABOUT_CREDITS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ABOUT_SOFTWARE
        '
        Me.MetroSetLabel_ABOUT_SOFTWARE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_ABOUT_SOFTWARE.IsDerivedStyle = True
        Me.MetroSetLabel_ABOUT_SOFTWARE.Location = New System.Drawing.Point(137, 111)
        Me.MetroSetLabel_ABOUT_SOFTWARE.Name = "MetroSetLabel_ABOUT_SOFTWARE"
        Me.MetroSetLabel_ABOUT_SOFTWARE.Size = New System.Drawing.Size(962, 21)
        Me.MetroSetLabel_ABOUT_SOFTWARE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_ABOUT_SOFTWARE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_ABOUT_SOFTWARE.TabIndex = 1172
        Me.MetroSetLabel_ABOUT_SOFTWARE.Text = "App Version: X.0.0.0.XX | App Build: XX.XX.XXXX | © TellaTo Simulations 2020 " &
    "- Present | © TellaTo Graphics Studios 2009 - 2020"
        Me.MetroSetLabel_ABOUT_SOFTWARE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MetroSetLabel_ABOUT_SOFTWARE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_ABOUT_SOFTWARE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_ABOUT_GOAL
        '
        Me.MetroSetLabel_ABOUT_GOAL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_ABOUT_GOAL.IsDerivedStyle = True
        Me.MetroSetLabel_ABOUT_GOAL.Location = New System.Drawing.Point(158, 175)
        Me.MetroSetLabel_ABOUT_GOAL.Name = "MetroSetLabel_ABOUT_GOAL"
        Me.MetroSetLabel_ABOUT_GOAL.Size = New System.Drawing.Size(920, 204)
        Me.MetroSetLabel_ABOUT_GOAL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_ABOUT_GOAL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_ABOUT_GOAL.TabIndex = 1171
        Me.MetroSetLabel_ABOUT_GOAL.Text = resources.GetString("MetroSetLabel_ABOUT_GOAL.Text")
        Me.MetroSetLabel_ABOUT_GOAL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MetroSetLabel_ABOUT_GOAL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_ABOUT_GOAL.ThemeName = "MetroLight"
        '
        'Button_HOME_LAUNCH_VR_OFF
        '
        Me.Button_HOME_LAUNCH_VR_OFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_LAUNCH_VR_OFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_LAUNCH_VR_OFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_LAUNCH_VR_OFF.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_HOME_LAUNCH_VR_OFF.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_LAUNCH_VR_OFF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_LAUNCH_VR_OFF.Location = New System.Drawing.Point(84, 94)
        Me.Button_HOME_LAUNCH_VR_OFF.Name = "Button_HOME_LAUNCH_VR_OFF"
        Me.Button_HOME_LAUNCH_VR_OFF.Size = New System.Drawing.Size(66, 36)
        Me.Button_HOME_LAUNCH_VR_OFF.TabIndex = 1003
        Me.Button_HOME_LAUNCH_VR_OFF.Text = "LAUNCH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VR OFF"
        Me.Button_HOME_LAUNCH_VR_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_LAUNCH_VR_OFF, "Launches Sim in 2D Mode")
        Me.Button_HOME_LAUNCH_VR_OFF.UseVisualStyleBackColor = True
        '
        'Button_HOME_LAUNCH_VR_ON
        '
        Me.Button_HOME_LAUNCH_VR_ON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_LAUNCH_VR_ON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_LAUNCH_VR_ON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_LAUNCH_VR_ON.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_HOME_LAUNCH_VR_ON.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_LAUNCH_VR_ON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_LAUNCH_VR_ON.Location = New System.Drawing.Point(10, 94)
        Me.Button_HOME_LAUNCH_VR_ON.Name = "Button_HOME_LAUNCH_VR_ON"
        Me.Button_HOME_LAUNCH_VR_ON.Size = New System.Drawing.Size(66, 36)
        Me.Button_HOME_LAUNCH_VR_ON.TabIndex = 1002
        Me.Button_HOME_LAUNCH_VR_ON.Text = "LAUNCH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VR ON"
        Me.Button_HOME_LAUNCH_VR_ON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_LAUNCH_VR_ON, "Launches Sim in VR Mode")
        Me.Button_HOME_LAUNCH_VR_ON.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_HOME_PROCESSES
        '
        Me.MetroSetLabel_HOME_PROCESSES.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_HOME_PROCESSES.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_PROCESSES.Location = New System.Drawing.Point(800, 772)
        Me.MetroSetLabel_HOME_PROCESSES.Name = "MetroSetLabel_HOME_PROCESSES"
        Me.MetroSetLabel_HOME_PROCESSES.Size = New System.Drawing.Size(186, 14)
        Me.MetroSetLabel_HOME_PROCESSES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_PROCESSES.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_PROCESSES.TabIndex = 1224
        Me.MetroSetLabel_HOME_PROCESSES.Text = "Running E.D. and App Processes"
        Me.MetroSetLabel_HOME_PROCESSES.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_PROCESSES.ThemeName = "MetroLight"
        '
        'MetroSetLabel_LOG_LABEL
        '
        Me.MetroSetLabel_LOG_LABEL.ContextMenuStrip = Me.ContextMenuStrip_LOGS
        Me.MetroSetLabel_LOG_LABEL.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetLabel_LOG_LABEL.IsDerivedStyle = False
        Me.MetroSetLabel_LOG_LABEL.Location = New System.Drawing.Point(177, 774)
        Me.MetroSetLabel_LOG_LABEL.Margin = New System.Windows.Forms.Padding(0)
        Me.MetroSetLabel_LOG_LABEL.Name = "MetroSetLabel_LOG_LABEL"
        Me.MetroSetLabel_LOG_LABEL.Size = New System.Drawing.Size(600, 20)
        Me.MetroSetLabel_LOG_LABEL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_LOG_LABEL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_LOG_LABEL.TabIndex = 1272
        Me.MetroSetLabel_LOG_LABEL.Text = "Console / Log (Right Click for More Options)"
        Me.MetroSetLabel_LOG_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_LOG_LABEL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_LOG_LABEL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetLabel_LOG_LABEL, "Console / Log")
        '
        'ContextMenuStrip_LOGS
        '
        Me.ContextMenuStrip_LOGS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LOG_MENU_LOGTITLE, Me.LOG_MENU_SEPARATOR01, Me.LOG_MENU_LOGOPEN, Me.LOG_MENU_LOGSAVE, Me.LOG_MENU_LOGCLEAR, Me.LOG_MENU_SEPARATOR02, Me.LOG_MENU_SELECTALL, Me.LOG_MENU_COPYALL, Me.LOG_MENU_EXPAND})
        Me.ContextMenuStrip_LOGS.Name = "ContextMenuStrip_LOGS"
        Me.ContextMenuStrip_LOGS.Size = New System.Drawing.Size(303, 170)
        '
        'LOG_MENU_LOGTITLE
        '
        Me.LOG_MENU_LOGTITLE.Enabled = False
        Me.LOG_MENU_LOGTITLE.Name = "LOG_MENU_LOGTITLE"
        Me.LOG_MENU_LOGTITLE.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_LOGTITLE.Text = "Application Log Menu"
        Me.LOG_MENU_LOGTITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LOG_MENU_SEPARATOR01
        '
        Me.LOG_MENU_SEPARATOR01.Name = "LOG_MENU_SEPARATOR01"
        Me.LOG_MENU_SEPARATOR01.Size = New System.Drawing.Size(299, 6)
        '
        'LOG_MENU_LOGOPEN
        '
        Me.LOG_MENU_LOGOPEN.Name = "LOG_MENU_LOGOPEN"
        Me.LOG_MENU_LOGOPEN.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_LOGOPEN.Text = "Open Log to View"
        '
        'LOG_MENU_LOGSAVE
        '
        Me.LOG_MENU_LOGSAVE.Name = "LOG_MENU_LOGSAVE"
        Me.LOG_MENU_LOGSAVE.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_LOGSAVE.Text = "Save Log As File"
        '
        'LOG_MENU_LOGCLEAR
        '
        Me.LOG_MENU_LOGCLEAR.Name = "LOG_MENU_LOGCLEAR"
        Me.LOG_MENU_LOGCLEAR.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_LOGCLEAR.Text = "Clear the Log Screen Contents"
        '
        'LOG_MENU_SEPARATOR02
        '
        Me.LOG_MENU_SEPARATOR02.Name = "LOG_MENU_SEPARATOR02"
        Me.LOG_MENU_SEPARATOR02.Size = New System.Drawing.Size(299, 6)
        '
        'LOG_MENU_SELECTALL
        '
        Me.LOG_MENU_SELECTALL.Name = "LOG_MENU_SELECTALL"
        Me.LOG_MENU_SELECTALL.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_SELECTALL.Text = "Select All Text"
        '
        'LOG_MENU_COPYALL
        '
        Me.LOG_MENU_COPYALL.Name = "LOG_MENU_COPYALL"
        Me.LOG_MENU_COPYALL.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_COPYALL.Text = "Copy Selected Text To Clipboard"
        '
        'LOG_MENU_EXPAND
        '
        Me.LOG_MENU_EXPAND.Name = "LOG_MENU_EXPAND"
        Me.LOG_MENU_EXPAND.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_EXPAND.Text = "Temporarily Expand Log / Console Window"
        '
        'TextBox_LOG_NEWUI
        '
        Me.TextBox_LOG_NEWUI.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_LOG_NEWUI.ContextMenuStrip = Me.ContextMenuStrip_LOGS
        Me.TextBox_LOG_NEWUI.Font = New System.Drawing.Font("Consolas", 7.0!)
        Me.TextBox_LOG_NEWUI.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox_LOG_NEWUI.Location = New System.Drawing.Point(177, 774)
        Me.TextBox_LOG_NEWUI.Multiline = True
        Me.TextBox_LOG_NEWUI.Name = "TextBox_LOG_NEWUI"
        Me.TextBox_LOG_NEWUI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_LOG_NEWUI.Size = New System.Drawing.Size(617, 71)
        Me.TextBox_LOG_NEWUI.TabIndex = 1268
        Me.TextBox_LOG_NEWUI.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TextBox_LOG_NEWUI, "Console / Log")
        Me.TextBox_LOG_NEWUI.WordWrap = False
        '
        'MetroSetDivider_LEFT_002
        '
        Me.MetroSetDivider_LEFT_002.IsDerivedStyle = True
        Me.MetroSetDivider_LEFT_002.Location = New System.Drawing.Point(12, 249)
        Me.MetroSetDivider_LEFT_002.Name = "MetroSetDivider_LEFT_002"
        Me.MetroSetDivider_LEFT_002.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        Me.MetroSetDivider_LEFT_002.Size = New System.Drawing.Size(138, 4)
        Me.MetroSetDivider_LEFT_002.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetDivider_LEFT_002.StyleManager = Me.StyleManager1
        Me.MetroSetDivider_LEFT_002.TabIndex = 9902
        Me.MetroSetDivider_LEFT_002.TabStop = False
        Me.MetroSetDivider_LEFT_002.Text = "MetroSetDivider1"
        Me.MetroSetDivider_LEFT_002.ThemeAuthor = "Narwin"
        Me.MetroSetDivider_LEFT_002.ThemeName = "MetroLight"
        Me.MetroSetDivider_LEFT_002.Thickness = 1
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.ContextMenuStrip = Me.MetroSetContextMenuStrip_SystemTray
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "DCS Updater / Launcher GUI Utility v2.0 By TELDEVIK"
        Me.NotifyIcon1.Visible = True
        '
        'MetroSetContextMenuStrip_SystemTray
        '
        Me.MetroSetContextMenuStrip_SystemTray.BackColor = System.Drawing.SystemColors.Control
        Me.MetroSetContextMenuStrip_SystemTray.IsDerivedStyle = True
        Me.MetroSetContextMenuStrip_SystemTray.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTRAY_APPVERSIONToolStripMenuItem, Me.SYSTRAY_ToolStripSeparator_A, Me.SYSTRAY_SIMSTATUSToolStripMenuItem, Me.SYSTRAY_ToolStripSeparator_B, Me.SYSTRAY_SELECTEDBUILDToolStripMenuItem, Me.SYSTRAY_SIMVERSIONToolStripMenuItem, Me.SYSTRAY_SELECTEDPRESETToolStripMenuItem, Me.SYSTRAY_ToolStripSeparator_C, Me.SYSTRAY_SelectBuildToolStripMenuItem, Me.SYSTRAY_SelectPresetToolStripMenuItem, Me.SYSTRAY_ToolStripSeparator_D, Me.SYSTRAY_LaunchEDSimToolStripMenuItem, Me.SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem, Me.SYSTRAY_DedicatedServerGUIToolStripMenuItem, Me.SYSTRAY_LaunchEDModelViewerToolStripMenuItem, Me.SYSTRAY_ToolStripSeparator_E, Me.SYSTRAY_UpdateToolStripMenuItem, Me.SYSTRAY_RepairToolStripMenuItem, Me.SYSTRAY_CleanToolStripMenuItem, Me.SYSTRAY_EDUpdaterSettingsToolStripMenuItem, Me.SYSTRAY_ToolStripSeparator_F, Me.SYSTRAY_CloseEDProcessesToolStripMenuItem, Me.SYSTRAY_ToolStripSeparator_G, Me.SYSTRAY_AppNotificationsToolStripMenuItem, Me.SYSTRAY_MiniUIFullUIToggleToolStripMenuItem, Me.SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem, Me.SYSTRAY_RestoreApplicationWindowToolStripMenuItem, Me.SYSTRAY_CheckForApplicationUpdateToolStripMenuItem, Me.SYSTRAY_ToolStripSeparator_H, Me.SYSTRAY_RestartApplicationToolStripMenuItem, Me.SYSTRAY_CloseApplicationToolStripMenuItem})
        Me.MetroSetContextMenuStrip_SystemTray.Name = "MetroSetContextMenuStrip1"
        Me.MetroSetContextMenuStrip_SystemTray.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MetroSetContextMenuStrip_SystemTray.Size = New System.Drawing.Size(362, 558)
        Me.MetroSetContextMenuStrip_SystemTray.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetContextMenuStrip_SystemTray.StyleManager = Me.StyleManager1
        Me.MetroSetContextMenuStrip_SystemTray.ThemeAuthor = "Narwin"
        Me.MetroSetContextMenuStrip_SystemTray.ThemeName = "MetroLite"
        '
        'SYSTRAY_APPVERSIONToolStripMenuItem
        '
        Me.SYSTRAY_APPVERSIONToolStripMenuItem.Enabled = False
        Me.SYSTRAY_APPVERSIONToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_APPVERSIONToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_APPVERSIONToolStripMenuItem.Name = "SYSTRAY_APPVERSIONToolStripMenuItem"
        Me.SYSTRAY_APPVERSIONToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_APPVERSIONToolStripMenuItem.Text = "ED Updater / Launcher GUI Utility Version: X.XX.XX.XXX"
        '
        'SYSTRAY_ToolStripSeparator_A
        '
        Me.SYSTRAY_ToolStripSeparator_A.Name = "SYSTRAY_ToolStripSeparator_A"
        Me.SYSTRAY_ToolStripSeparator_A.Size = New System.Drawing.Size(358, 6)
        '
        'SYSTRAY_SIMSTATUSToolStripMenuItem
        '
        Me.SYSTRAY_SIMSTATUSToolStripMenuItem.Enabled = False
        Me.SYSTRAY_SIMSTATUSToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_SIMSTATUSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_SIMSTATUSToolStripMenuItem.Name = "SYSTRAY_SIMSTATUSToolStripMenuItem"
        Me.SYSTRAY_SIMSTATUSToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS"
        '
        'SYSTRAY_ToolStripSeparator_B
        '
        Me.SYSTRAY_ToolStripSeparator_B.Name = "SYSTRAY_ToolStripSeparator_B"
        Me.SYSTRAY_ToolStripSeparator_B.Size = New System.Drawing.Size(358, 6)
        '
        'SYSTRAY_SELECTEDBUILDToolStripMenuItem
        '
        Me.SYSTRAY_SELECTEDBUILDToolStripMenuItem.Enabled = False
        Me.SYSTRAY_SELECTEDBUILDToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_SELECTEDBUILDToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_SELECTEDBUILDToolStripMenuItem.Name = "SYSTRAY_SELECTEDBUILDToolStripMenuItem"
        Me.SYSTRAY_SELECTEDBUILDToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_SELECTEDBUILDToolStripMenuItem.Text = "SELECTED BUILD"
        '
        'SYSTRAY_SIMVERSIONToolStripMenuItem
        '
        Me.SYSTRAY_SIMVERSIONToolStripMenuItem.Enabled = False
        Me.SYSTRAY_SIMVERSIONToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_SIMVERSIONToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_SIMVERSIONToolStripMenuItem.Name = "SYSTRAY_SIMVERSIONToolStripMenuItem"
        Me.SYSTRAY_SIMVERSIONToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "SIM VERSION"
        '
        'SYSTRAY_SELECTEDPRESETToolStripMenuItem
        '
        Me.SYSTRAY_SELECTEDPRESETToolStripMenuItem.Enabled = False
        Me.SYSTRAY_SELECTEDPRESETToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_SELECTEDPRESETToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_SELECTEDPRESETToolStripMenuItem.Name = "SYSTRAY_SELECTEDPRESETToolStripMenuItem"
        Me.SYSTRAY_SELECTEDPRESETToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_SELECTEDPRESETToolStripMenuItem.Text = "SELECTED PRESET"
        '
        'SYSTRAY_ToolStripSeparator_C
        '
        Me.SYSTRAY_ToolStripSeparator_C.Name = "SYSTRAY_ToolStripSeparator_C"
        Me.SYSTRAY_ToolStripSeparator_C.Size = New System.Drawing.Size(358, 6)
        '
        'SYSTRAY_SelectBuildToolStripMenuItem
        '
        Me.SYSTRAY_SelectBuildToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTRAY_BUILD01ToolStripMenuItem, Me.SYSTRAY_BUILD02ToolStripMenuItem, Me.SYSTRAY_BUILD03ToolStripMenuItem, Me.SYSTRAY_BUILD04ToolStripMenuItem, Me.SYSTRAY_BUILD05ToolStripMenuItem, Me.SYSTRAY_BUILD06ToolStripMenuItem})
        Me.SYSTRAY_SelectBuildToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_SelectBuildToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_SelectBuildToolStripMenuItem.Name = "SYSTRAY_SelectBuildToolStripMenuItem"
        Me.SYSTRAY_SelectBuildToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_SelectBuildToolStripMenuItem.Text = "Select Build"
        '
        'SYSTRAY_BUILD01ToolStripMenuItem
        '
        Me.SYSTRAY_BUILD01ToolStripMenuItem.Name = "SYSTRAY_BUILD01ToolStripMenuItem"
        Me.SYSTRAY_BUILD01ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.SYSTRAY_BUILD01ToolStripMenuItem.Text = "BUILD01"
        '
        'SYSTRAY_BUILD02ToolStripMenuItem
        '
        Me.SYSTRAY_BUILD02ToolStripMenuItem.Name = "SYSTRAY_BUILD02ToolStripMenuItem"
        Me.SYSTRAY_BUILD02ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.SYSTRAY_BUILD02ToolStripMenuItem.Text = "BUILD02"
        '
        'SYSTRAY_BUILD03ToolStripMenuItem
        '
        Me.SYSTRAY_BUILD03ToolStripMenuItem.Name = "SYSTRAY_BUILD03ToolStripMenuItem"
        Me.SYSTRAY_BUILD03ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.SYSTRAY_BUILD03ToolStripMenuItem.Text = "BUILD03"
        '
        'SYSTRAY_BUILD04ToolStripMenuItem
        '
        Me.SYSTRAY_BUILD04ToolStripMenuItem.Name = "SYSTRAY_BUILD04ToolStripMenuItem"
        Me.SYSTRAY_BUILD04ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.SYSTRAY_BUILD04ToolStripMenuItem.Text = "BUILD04"
        '
        'SYSTRAY_BUILD05ToolStripMenuItem
        '
        Me.SYSTRAY_BUILD05ToolStripMenuItem.Name = "SYSTRAY_BUILD05ToolStripMenuItem"
        Me.SYSTRAY_BUILD05ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.SYSTRAY_BUILD05ToolStripMenuItem.Text = "BUILD05"
        '
        'SYSTRAY_BUILD06ToolStripMenuItem
        '
        Me.SYSTRAY_BUILD06ToolStripMenuItem.Name = "SYSTRAY_BUILD06ToolStripMenuItem"
        Me.SYSTRAY_BUILD06ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.SYSTRAY_BUILD06ToolStripMenuItem.Text = "BUILD06"
        '
        'SYSTRAY_SelectPresetToolStripMenuItem
        '
        Me.SYSTRAY_SelectPresetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTRAY_PRESET_DF_MenuItem, Me.ToolStripSeparator3, Me.SYSTRAY_PRESET_VR_MenuItem, Me.ToolStripSeparator9, Me.SYSTRAY_PRESET_01_MenuItem, Me.SYSTRAY_PRESET_02_MenuItem, Me.SYSTRAY_PRESET_03_MenuItem, Me.SYSTRAY_PRESET_04_MenuItem})
        Me.SYSTRAY_SelectPresetToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_SelectPresetToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_SelectPresetToolStripMenuItem.Name = "SYSTRAY_SelectPresetToolStripMenuItem"
        Me.SYSTRAY_SelectPresetToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_SelectPresetToolStripMenuItem.Text = "Select Preset"
        '
        'SYSTRAY_PRESET_DF_MenuItem
        '
        Me.SYSTRAY_PRESET_DF_MenuItem.Name = "SYSTRAY_PRESET_DF_MenuItem"
        Me.SYSTRAY_PRESET_DF_MenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SYSTRAY_PRESET_DF_MenuItem.Text = "Default"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(131, 6)
        '
        'SYSTRAY_PRESET_VR_MenuItem
        '
        Me.SYSTRAY_PRESET_VR_MenuItem.Name = "SYSTRAY_PRESET_VR_MenuItem"
        Me.SYSTRAY_PRESET_VR_MenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SYSTRAY_PRESET_VR_MenuItem.Text = "VR Headset"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(131, 6)
        '
        'SYSTRAY_PRESET_01_MenuItem
        '
        Me.SYSTRAY_PRESET_01_MenuItem.Name = "SYSTRAY_PRESET_01_MenuItem"
        Me.SYSTRAY_PRESET_01_MenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SYSTRAY_PRESET_01_MenuItem.Text = "PRESET 01"
        '
        'SYSTRAY_PRESET_02_MenuItem
        '
        Me.SYSTRAY_PRESET_02_MenuItem.Name = "SYSTRAY_PRESET_02_MenuItem"
        Me.SYSTRAY_PRESET_02_MenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SYSTRAY_PRESET_02_MenuItem.Text = "PRESET 02"
        '
        'SYSTRAY_PRESET_03_MenuItem
        '
        Me.SYSTRAY_PRESET_03_MenuItem.Name = "SYSTRAY_PRESET_03_MenuItem"
        Me.SYSTRAY_PRESET_03_MenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SYSTRAY_PRESET_03_MenuItem.Text = "PRESET 03"
        '
        'SYSTRAY_PRESET_04_MenuItem
        '
        Me.SYSTRAY_PRESET_04_MenuItem.Name = "SYSTRAY_PRESET_04_MenuItem"
        Me.SYSTRAY_PRESET_04_MenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SYSTRAY_PRESET_04_MenuItem.Text = "PRESET 04"
        '
        'SYSTRAY_ToolStripSeparator_D
        '
        Me.SYSTRAY_ToolStripSeparator_D.Name = "SYSTRAY_ToolStripSeparator_D"
        Me.SYSTRAY_ToolStripSeparator_D.Size = New System.Drawing.Size(358, 6)
        '
        'SYSTRAY_LaunchEDSimToolStripMenuItem
        '
        Me.SYSTRAY_LaunchEDSimToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTRAY_LaunchEDSimWVROnToolStripMenuItem, Me.SYSTRAY_LaunchEDSimWVROffToolStripMenuItem})
        Me.SYSTRAY_LaunchEDSimToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_LaunchEDSimToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_LaunchEDSimToolStripMenuItem.Name = "SYSTRAY_LaunchEDSimToolStripMenuItem"
        Me.SYSTRAY_LaunchEDSimToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_LaunchEDSimToolStripMenuItem.Text = "Launch ED Sim"
        '
        'SYSTRAY_LaunchEDSimWVROnToolStripMenuItem
        '
        Me.SYSTRAY_LaunchEDSimWVROnToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_LaunchEDSimWVROnToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_LaunchEDSimWVROnToolStripMenuItem.Name = "SYSTRAY_LaunchEDSimWVROnToolStripMenuItem"
        Me.SYSTRAY_LaunchEDSimWVROnToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.SYSTRAY_LaunchEDSimWVROnToolStripMenuItem.Text = "Launch ED Sim w/ VR On"
        '
        'SYSTRAY_LaunchEDSimWVROffToolStripMenuItem
        '
        Me.SYSTRAY_LaunchEDSimWVROffToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_LaunchEDSimWVROffToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_LaunchEDSimWVROffToolStripMenuItem.Name = "SYSTRAY_LaunchEDSimWVROffToolStripMenuItem"
        Me.SYSTRAY_LaunchEDSimWVROffToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.SYSTRAY_LaunchEDSimWVROffToolStripMenuItem.Text = "Launch ED Sim w/ VR Off"
        '
        'SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem
        '
        Me.SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem.Name = "SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem"
        Me.SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem.Text = "Launch ED Sim in Dedicated Server Mode"
        '
        'SYSTRAY_DedicatedServerGUIToolStripMenuItem
        '
        Me.SYSTRAY_DedicatedServerGUIToolStripMenuItem.Image = My.Resources.Resources.ICON_SYSTRAY_SERVER
        Me.SYSTRAY_DedicatedServerGUIToolStripMenuItem.Name = "SYSTRAY_DedicatedServerGUIToolStripMenuItem"
        Me.SYSTRAY_DedicatedServerGUIToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_DedicatedServerGUIToolStripMenuItem.Text = "Launch Dedicated Server GUI"
        '
        'SYSTRAY_LaunchEDModelViewerToolStripMenuItem
        '
        Me.SYSTRAY_LaunchEDModelViewerToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_LaunchEDModelViewerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_LaunchEDModelViewerToolStripMenuItem.Name = "SYSTRAY_LaunchEDModelViewerToolStripMenuItem"
        Me.SYSTRAY_LaunchEDModelViewerToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_LaunchEDModelViewerToolStripMenuItem.Text = "Launch ED Model Viewer"
        '
        'SYSTRAY_ToolStripSeparator_E
        '
        Me.SYSTRAY_ToolStripSeparator_E.Name = "SYSTRAY_ToolStripSeparator_E"
        Me.SYSTRAY_ToolStripSeparator_E.Size = New System.Drawing.Size(358, 6)
        '
        'SYSTRAY_UpdateToolStripMenuItem
        '
        Me.SYSTRAY_UpdateToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SYSTRAY_UpdateToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_UpdateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_UpdateToolStripMenuItem.Name = "SYSTRAY_UpdateToolStripMenuItem"
        Me.SYSTRAY_UpdateToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_UpdateToolStripMenuItem.Text = "Launch ED Updater (Update Mode)"
        '
        'SYSTRAY_RepairToolStripMenuItem
        '
        Me.SYSTRAY_RepairToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_RepairToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_RepairToolStripMenuItem.Name = "SYSTRAY_RepairToolStripMenuItem"
        Me.SYSTRAY_RepairToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_RepairToolStripMenuItem.Text = "Launch ED Updater (Repair Mode)"
        '
        'SYSTRAY_CleanToolStripMenuItem
        '
        Me.SYSTRAY_CleanToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_CleanToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_CleanToolStripMenuItem.Name = "SYSTRAY_CleanToolStripMenuItem"
        Me.SYSTRAY_CleanToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_CleanToolStripMenuItem.Text = "Launch ED Updater (Clean Mode)"
        '
        'SYSTRAY_EDUpdaterSettingsToolStripMenuItem
        '
        Me.SYSTRAY_EDUpdaterSettingsToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_EDUpdaterSettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_EDUpdaterSettingsToolStripMenuItem.Name = "SYSTRAY_EDUpdaterSettingsToolStripMenuItem"
        Me.SYSTRAY_EDUpdaterSettingsToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_EDUpdaterSettingsToolStripMenuItem.Text = "ED Updater Settings"
        '
        'SYSTRAY_ToolStripSeparator_F
        '
        Me.SYSTRAY_ToolStripSeparator_F.Name = "SYSTRAY_ToolStripSeparator_F"
        Me.SYSTRAY_ToolStripSeparator_F.Size = New System.Drawing.Size(358, 6)
        '
        'SYSTRAY_CloseEDProcessesToolStripMenuItem
        '
        Me.SYSTRAY_CloseEDProcessesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseDCSWorldToolStripMenuItem, Me.CloseEDUpdaterToolStripMenuItem, Me.CloseEDModelViewerToolStripMenuItem, Me.CloseEDDedServerToolStripMenuItem})
        Me.SYSTRAY_CloseEDProcessesToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_CloseEDProcessesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_CloseEDProcessesToolStripMenuItem.Name = "SYSTRAY_CloseEDProcessesToolStripMenuItem"
        Me.SYSTRAY_CloseEDProcessesToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_CloseEDProcessesToolStripMenuItem.Text = "Close ED Processes"
        '
        'CloseDCSWorldToolStripMenuItem
        '
        Me.CloseDCSWorldToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTRAY_SIM_SLOT1_ToolStripMenuItem, Me.SYSTRAY_SIM_SLOT2_ToolStripMenuItem, Me.SYSTRAY_SIM_SLOT3_ToolStripMenuItem, Me.SYSTRAY_SIM_SLOT4_ToolStripMenuItem, Me.SYSTRAY_SIM_SLOT5_ToolStripMenuItem, Me.SYSTRAY_SIM_SLOT6_ToolStripMenuItem, Me.SYSTRAY_SIM_NONE_ToolStripMenuItem})
        Me.CloseDCSWorldToolStripMenuItem.Image = CType(resources.GetObject("CloseDCSWorldToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseDCSWorldToolStripMenuItem.Name = "CloseDCSWorldToolStripMenuItem"
        Me.CloseDCSWorldToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CloseDCSWorldToolStripMenuItem.Text = "Close ED Sim"
        '
        'SYSTRAY_SIM_SLOT1_ToolStripMenuItem
        '
        Me.SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Name = "SYSTRAY_SIM_SLOT1_ToolStripMenuItem"
        Me.SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Text = "ToolStripMenuItem1"
        '
        'SYSTRAY_SIM_SLOT2_ToolStripMenuItem
        '
        Me.SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Name = "SYSTRAY_SIM_SLOT2_ToolStripMenuItem"
        Me.SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Text = "ToolStripMenuItem2"
        '
        'SYSTRAY_SIM_SLOT3_ToolStripMenuItem
        '
        Me.SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Name = "SYSTRAY_SIM_SLOT3_ToolStripMenuItem"
        Me.SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Text = "ToolStripMenuItem3"
        '
        'SYSTRAY_SIM_SLOT4_ToolStripMenuItem
        '
        Me.SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Name = "SYSTRAY_SIM_SLOT4_ToolStripMenuItem"
        Me.SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Text = "ToolStripMenuItem4"
        '
        'SYSTRAY_SIM_SLOT5_ToolStripMenuItem
        '
        Me.SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Name = "SYSTRAY_SIM_SLOT5_ToolStripMenuItem"
        Me.SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Text = "ToolStripMenuItem5"
        '
        'SYSTRAY_SIM_SLOT6_ToolStripMenuItem
        '
        Me.SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Name = "SYSTRAY_SIM_SLOT6_ToolStripMenuItem"
        Me.SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Text = "ToolStripMenuItem6"
        '
        'SYSTRAY_SIM_NONE_ToolStripMenuItem
        '
        Me.SYSTRAY_SIM_NONE_ToolStripMenuItem.Name = "SYSTRAY_SIM_NONE_ToolStripMenuItem"
        Me.SYSTRAY_SIM_NONE_ToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SYSTRAY_SIM_NONE_ToolStripMenuItem.Text = "- No Sim Processes Running"
        '
        'CloseEDUpdaterToolStripMenuItem
        '
        Me.CloseEDUpdaterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem, Me.SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem, Me.SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem, Me.SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem, Me.SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem, Me.SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem, Me.SYSTRAY_UPDATER_NONE_ToolStripMenuItem})
        Me.CloseEDUpdaterToolStripMenuItem.Image = My.Resources.Resources.ICON_SYSTRAY_DOWNLOAD
        Me.CloseEDUpdaterToolStripMenuItem.Name = "CloseEDUpdaterToolStripMenuItem"
        Me.CloseEDUpdaterToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CloseEDUpdaterToolStripMenuItem.Text = "Close ED Updater"
        '
        'SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem
        '
        Me.SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Name = "SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem"
        Me.SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Text = "ToolStripMenuItem1"
        '
        'SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem
        '
        Me.SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Name = "SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem"
        Me.SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Text = "ToolStripMenuItem2"
        '
        'SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem
        '
        Me.SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Name = "SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem"
        Me.SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Text = "ToolStripMenuItem3"
        '
        'SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem
        '
        Me.SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Name = "SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem"
        Me.SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Text = "ToolStripMenuItem4"
        '
        'SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem
        '
        Me.SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Name = "SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem"
        Me.SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Text = "ToolStripMenuItem5"
        '
        'SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem
        '
        Me.SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Name = "SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem"
        Me.SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Text = "ToolStripMenuItem6"
        '
        'SYSTRAY_UPDATER_NONE_ToolStripMenuItem
        '
        Me.SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Name = "SYSTRAY_UPDATER_NONE_ToolStripMenuItem"
        Me.SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Text = "- No Updater Processes Running"
        '
        'CloseEDModelViewerToolStripMenuItem
        '
        Me.CloseEDModelViewerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem, Me.SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem, Me.SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem, Me.SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem, Me.SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem, Me.SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem, Me.SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem})
        Me.CloseEDModelViewerToolStripMenuItem.Image = CType(resources.GetObject("CloseEDModelViewerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseEDModelViewerToolStripMenuItem.Name = "CloseEDModelViewerToolStripMenuItem"
        Me.CloseEDModelViewerToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CloseEDModelViewerToolStripMenuItem.Text = "Close ED Model Viewer"
        '
        'SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem
        '
        Me.SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Name = "SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem"
        Me.SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Text = "ToolStripMenuItem1"
        '
        'SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem
        '
        Me.SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Name = "SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem"
        Me.SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Text = "ToolStripMenuItem2"
        '
        'SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem
        '
        Me.SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Name = "SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem"
        Me.SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Text = "ToolStripMenuItem3"
        '
        'SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem
        '
        Me.SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Name = "SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem"
        Me.SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Text = "ToolStripMenuItem4"
        '
        'SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem
        '
        Me.SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Name = "SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem"
        Me.SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Text = "ToolStripMenuItem5"
        '
        'SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem
        '
        Me.SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Name = "SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem"
        Me.SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Text = "ToolStripMenuItem6"
        '
        'SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem
        '
        Me.SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Name = "SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem"
        Me.SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Text = "- No ModelViewer Processes Running"
        '
        'CloseEDDedServerToolStripMenuItem
        '
        Me.CloseEDDedServerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYSTRAY_SERVER_SLOT1_ToolStripMenuItem, Me.SYSTRAY_SERVER_SLOT2_ToolStripMenuItem, Me.SYSTRAY_SERVER_SLOT3_ToolStripMenuItem, Me.SYSTRAY_SERVER_SLOT4_ToolStripMenuItem, Me.SYSTRAY_SERVER_SLOT5_ToolStripMenuItem, Me.SYSTRAY_SERVER_SLOT6_ToolStripMenuItem, Me.SYSTRAY_SERVER_NONE_ToolStripMenuItem})
        Me.CloseEDDedServerToolStripMenuItem.Image = My.Resources.Resources.ICON_SYSTRAY_SERVER
        Me.CloseEDDedServerToolStripMenuItem.Name = "CloseEDDedServerToolStripMenuItem"
        Me.CloseEDDedServerToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CloseEDDedServerToolStripMenuItem.Text = "Close ED Dedicated Server"
        '
        'SYSTRAY_SERVER_SLOT1_ToolStripMenuItem
        '
        Me.SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Name = "SYSTRAY_SERVER_SLOT1_ToolStripMenuItem"
        Me.SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Text = "ToolStripMenuItem1"
        '
        'SYSTRAY_SERVER_SLOT2_ToolStripMenuItem
        '
        Me.SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Name = "SYSTRAY_SERVER_SLOT2_ToolStripMenuItem"
        Me.SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Text = "ToolStripMenuItem2"
        '
        'SYSTRAY_SERVER_SLOT3_ToolStripMenuItem
        '
        Me.SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Name = "SYSTRAY_SERVER_SLOT3_ToolStripMenuItem"
        Me.SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Text = "ToolStripMenuItem3"
        '
        'SYSTRAY_SERVER_SLOT4_ToolStripMenuItem
        '
        Me.SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Name = "SYSTRAY_SERVER_SLOT4_ToolStripMenuItem"
        Me.SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Text = "ToolStripMenuItem4"
        '
        'SYSTRAY_SERVER_SLOT5_ToolStripMenuItem
        '
        Me.SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Name = "SYSTRAY_SERVER_SLOT5_ToolStripMenuItem"
        Me.SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Text = "ToolStripMenuItem5"
        '
        'SYSTRAY_SERVER_SLOT6_ToolStripMenuItem
        '
        Me.SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Name = "SYSTRAY_SERVER_SLOT6_ToolStripMenuItem"
        Me.SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Text = "ToolStripMenuItem6"
        '
        'SYSTRAY_SERVER_NONE_ToolStripMenuItem
        '
        Me.SYSTRAY_SERVER_NONE_ToolStripMenuItem.Name = "SYSTRAY_SERVER_NONE_ToolStripMenuItem"
        Me.SYSTRAY_SERVER_NONE_ToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.SYSTRAY_SERVER_NONE_ToolStripMenuItem.Text = "- No Dedicated Server Processes Running"
        '
        'SYSTRAY_ToolStripSeparator_G
        '
        Me.SYSTRAY_ToolStripSeparator_G.Name = "SYSTRAY_ToolStripSeparator_G"
        Me.SYSTRAY_ToolStripSeparator_G.Size = New System.Drawing.Size(358, 6)
        '
        'SYSTRAY_AppNotificationsToolStripMenuItem
        '
        Me.SYSTRAY_AppNotificationsToolStripMenuItem.Name = "SYSTRAY_AppNotificationsToolStripMenuItem"
        Me.SYSTRAY_AppNotificationsToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_AppNotificationsToolStripMenuItem.Text = "App Notifications"
        '
        'SYSTRAY_MiniUIFullUIToggleToolStripMenuItem
        '
        Me.SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.Name = "SYSTRAY_MiniUIFullUIToggleToolStripMenuItem"
        Me.SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.Text = "Toggle Mini UI / Normal UI"
        Me.SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.ToolTipText = "Toggle App between Mini UI and Full UI"
        '
        'SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem
        '
        Me.SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Name = "SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem"
        Me.SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Text = "Minimize App to Tray"
        '
        'SYSTRAY_RestoreApplicationWindowToolStripMenuItem
        '
        Me.SYSTRAY_RestoreApplicationWindowToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_RestoreApplicationWindowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_RestoreApplicationWindowToolStripMenuItem.Name = "SYSTRAY_RestoreApplicationWindowToolStripMenuItem"
        Me.SYSTRAY_RestoreApplicationWindowToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_RestoreApplicationWindowToolStripMenuItem.Text = "Restore Application Window"
        '
        'SYSTRAY_CheckForApplicationUpdateToolStripMenuItem
        '
        Me.SYSTRAY_CheckForApplicationUpdateToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_CheckForApplicationUpdateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_CheckForApplicationUpdateToolStripMenuItem.Name = "SYSTRAY_CheckForApplicationUpdateToolStripMenuItem"
        Me.SYSTRAY_CheckForApplicationUpdateToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_CheckForApplicationUpdateToolStripMenuItem.Text = "Check For Application Update"
        '
        'SYSTRAY_ToolStripSeparator_H
        '
        Me.SYSTRAY_ToolStripSeparator_H.BackColor = System.Drawing.SystemColors.Control
        Me.SYSTRAY_ToolStripSeparator_H.Name = "SYSTRAY_ToolStripSeparator_H"
        Me.SYSTRAY_ToolStripSeparator_H.Size = New System.Drawing.Size(358, 6)
        '
        'SYSTRAY_RestartApplicationToolStripMenuItem
        '
        Me.SYSTRAY_RestartApplicationToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_RestartApplicationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_RestartApplicationToolStripMenuItem.Name = "SYSTRAY_RestartApplicationToolStripMenuItem"
        Me.SYSTRAY_RestartApplicationToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_RestartApplicationToolStripMenuItem.Text = "Restart Application"
        '
        'SYSTRAY_CloseApplicationToolStripMenuItem
        '
        Me.SYSTRAY_CloseApplicationToolStripMenuItem.Image = CType(resources.GetObject("SYSTRAY_CloseApplicationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SYSTRAY_CloseApplicationToolStripMenuItem.Name = "SYSTRAY_CloseApplicationToolStripMenuItem"
        Me.SYSTRAY_CloseApplicationToolStripMenuItem.Size = New System.Drawing.Size(361, 22)
        Me.SYSTRAY_CloseApplicationToolStripMenuItem.Text = "Close Application"
        '
        'Button_BUILDS
        '
        Me.Button_BUILDS.BackColor = System.Drawing.Color.White
        Me.Button_BUILDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BUILDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BUILDS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_BUILDS.Location = New System.Drawing.Point(160, 31)
        Me.Button_BUILDS.Name = "Button_BUILDS"
        Me.Button_BUILDS.Size = New System.Drawing.Size(438, 23)
        Me.Button_BUILDS.TabIndex = 1024
        Me.Button_BUILDS.Text = "Selected Build:"
        Me.ToolTip1.SetToolTip(Me.Button_BUILDS, "Click Here to Select a SIM Build")
        Me.Button_BUILDS.UseCompatibleTextRendering = True
        Me.Button_BUILDS.UseVisualStyleBackColor = False
        '
        'Button_PRESETS
        '
        Me.Button_PRESETS.BackColor = System.Drawing.Color.White
        Me.Button_PRESETS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PRESETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PRESETS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_PRESETS.Location = New System.Drawing.Point(604, 31)
        Me.Button_PRESETS.Name = "Button_PRESETS"
        Me.Button_PRESETS.Size = New System.Drawing.Size(227, 23)
        Me.Button_PRESETS.TabIndex = 1025
        Me.Button_PRESETS.Text = "Selected Preset:"
        Me.ToolTip1.SetToolTip(Me.Button_PRESETS, "Click Here to Select a Prseset")
        Me.Button_PRESETS.UseCompatibleTextRendering = True
        Me.Button_PRESETS.UseVisualStyleBackColor = False
        '
        'Label_ELAPSED
        '
        Me.Label_ELAPSED.AutoSize = True
        Me.Label_ELAPSED.BackColor = System.Drawing.Color.Transparent
        Me.Label_ELAPSED.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ELAPSED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_ELAPSED.Location = New System.Drawing.Point(837, 42)
        Me.Label_ELAPSED.Name = "Label_ELAPSED"
        Me.Label_ELAPSED.Size = New System.Drawing.Size(83, 13)
        Me.Label_ELAPSED.TabIndex = 1121
        Me.Label_ELAPSED.Text = "Label_ELAPSED"
        Me.ToolTip1.SetToolTip(Me.Label_ELAPSED, "SIM Status Elapsed Time")
        '
        'Label_STATUS
        '
        Me.Label_STATUS.AutoSize = True
        Me.Label_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.Label_STATUS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label_STATUS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_STATUS.Location = New System.Drawing.Point(837, 28)
        Me.Label_STATUS.Name = "Label_STATUS"
        Me.Label_STATUS.Size = New System.Drawing.Size(97, 15)
        Me.Label_STATUS.TabIndex = 1120
        Me.Label_STATUS.Text = "SIM STATUS: IDLE"
        Me.ToolTip1.SetToolTip(Me.Label_STATUS, "SIM Status")
        '
        'Button_HOME_TS_LAUNCH
        '
        Me.Button_HOME_TS_LAUNCH.BackColor = System.Drawing.Color.White
        Me.Button_HOME_TS_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_TS_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_TS_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_TS_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_TS_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_TS_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_TS_LAUNCH.Location = New System.Drawing.Point(10, 665)
        Me.Button_HOME_TS_LAUNCH.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_HOME_TS_LAUNCH.Name = "Button_HOME_TS_LAUNCH"
        Me.Button_HOME_TS_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_TS_LAUNCH.TabIndex = 1018
        Me.Button_HOME_TS_LAUNCH.Text = "Team Speak"
        Me.Button_HOME_TS_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_TS_LAUNCH, "Launches Team Speak")
        Me.Button_HOME_TS_LAUNCH.UseVisualStyleBackColor = False
        '
        'Button_HOME_TIR_LAUNCH
        '
        Me.Button_HOME_TIR_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_TIR_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_TIR_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_TIR_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_TIR_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_TIR_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_TIR_LAUNCH.Location = New System.Drawing.Point(10, 575)
        Me.Button_HOME_TIR_LAUNCH.Name = "Button_HOME_TIR_LAUNCH"
        Me.Button_HOME_TIR_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_TIR_LAUNCH.TabIndex = 1015
        Me.Button_HOME_TIR_LAUNCH.Text = "Track IR"
        Me.Button_HOME_TIR_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_TIR_LAUNCH, "Launches Track IR")
        Me.Button_HOME_TIR_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_TV_LAUNCH
        '
        Me.Button_HOME_TV_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_TV_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_TV_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_TV_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_TV_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_TV_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_TV_LAUNCH.Location = New System.Drawing.Point(10, 605)
        Me.Button_HOME_TV_LAUNCH.Name = "Button_HOME_TV_LAUNCH"
        Me.Button_HOME_TV_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_TV_LAUNCH.TabIndex = 1016
        Me.Button_HOME_TV_LAUNCH.Text = "Tacview"
        Me.Button_HOME_TV_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_TV_LAUNCH, "Launches Tacview")
        Me.Button_HOME_TV_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_SRS_LAUNCH
        '
        Me.Button_HOME_SRS_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SRS_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SRS_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SRS_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_SRS_LAUNCH.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
