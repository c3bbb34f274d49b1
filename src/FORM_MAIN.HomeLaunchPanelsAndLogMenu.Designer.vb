Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Main Menu UI Elements (MDI)"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart89()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))

        Me.TELDEVIK_PRODUCT_LIVERY_51FW_PL_BUTTON.TabStop = False
        Me.TELDEVIK_PRODUCT_LIVERY_51FW_PL_BUTTON.Tag = ""
        Me.TELDEVIK_PRODUCT_LIVERY_51FW_PL_BUTTON.Text = "• DCS: F-86F | LIVERY" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "• 6 Liveries | Released : 01/16/2018" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "• Remaster | Planned 2" &
            "025" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "• Skate Cyvitor Simulations"
        Me.TELDEVIK_PRODUCT_LIVERY_51FW_PL_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.TELDEVIK_PRODUCT_LIVERY_51FW_PL_BUTTON, resources.GetString("TELDEVIK_PRODUCT_LIVERY_51FW_PL_BUTTON.ToolTip"))
        Me.TELDEVIK_PRODUCT_LIVERY_51FW_PL_BUTTON.UseVisualStyleBackColor = True

        Me.LOGS_MENU.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        Me.LOGS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LOGS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LOG_MENU_LOGTITLE, Me.LOG_MENU_SEPARATOR_01, Me.LOG_MENU_LOGOPEN, Me.LOG_MENU_LOGSAVE, Me.LOG_MENU_LOGCLEAR, Me.LOG_MENU_SEPARATOR_02, Me.LOG_MENU_SELECTALL, Me.LOG_MENU_COPYALL, Me.LOG_MENU_EXPAND, Me.LOG_MENU_HIDE})
        Me.LOGS_MENU.Name = "ContextMenuStrip_LOGS"
        Me.LOGS_MENU.OwnerItem = Me.USER_SETTINGS_MANAGEMENT_CONSOLE
        Me.LOGS_MENU.Size = New System.Drawing.Size(303, 192)

        Me.LOG_MENU_LOGTITLE.Enabled = False
        Me.LOG_MENU_LOGTITLE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOG_MENU_LOGTITLE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_LOGTITLE.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_SYSTRAY_MANUAL
        Me.LOG_MENU_LOGTITLE.Name = "LOG_MENU_LOGTITLE"
        Me.LOG_MENU_LOGTITLE.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_LOGTITLE.Text = "Application Log Menu"
        Me.LOG_MENU_LOGTITLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        Me.LOG_MENU_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_SEPARATOR_01.Name = "LOG_MENU_SEPARATOR_01"
        Me.LOG_MENU_SEPARATOR_01.Size = New System.Drawing.Size(299, 6)

        Me.LOG_MENU_LOGOPEN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_LOGOPEN.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.LOG_MENU_LOGOPEN.Name = "LOG_MENU_LOGOPEN"
        Me.LOG_MENU_LOGOPEN.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_LOGOPEN.Text = "Open Log to View"

        Me.LOG_MENU_LOGSAVE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_LOGSAVE.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_SYSTRAY_SAVE
        Me.LOG_MENU_LOGSAVE.Name = "LOG_MENU_LOGSAVE"
        Me.LOG_MENU_LOGSAVE.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_LOGSAVE.Text = "Save Log As File"

        Me.LOG_MENU_LOGCLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_LOGCLEAR.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_SYSTRAY_LAUNCH_2D
        Me.LOG_MENU_LOGCLEAR.Name = "LOG_MENU_LOGCLEAR"
        Me.LOG_MENU_LOGCLEAR.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_LOGCLEAR.Text = "Clear the Log Screen Contents"

        Me.LOG_MENU_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_SEPARATOR_02.Name = "LOG_MENU_SEPARATOR_02"
        Me.LOG_MENU_SEPARATOR_02.Size = New System.Drawing.Size(299, 6)

        Me.LOG_MENU_SELECTALL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_SELECTALL.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_SYSTRAY_NOTIFICATION
        Me.LOG_MENU_SELECTALL.Name = "LOG_MENU_SELECTALL"
        Me.LOG_MENU_SELECTALL.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_SELECTALL.Text = "Select All Text"

        Me.LOG_MENU_COPYALL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_COPYALL.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.LOG_MENU_COPYALL.Name = "LOG_MENU_COPYALL"
        Me.LOG_MENU_COPYALL.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_COPYALL.Text = "Copy Selected Text To Clipboard"

        Me.LOG_MENU_EXPAND.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_EXPAND.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.LOG_MENU_EXPAND.Name = "LOG_MENU_EXPAND"
        Me.LOG_MENU_EXPAND.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_EXPAND.Text = "Temporarily Expand Log / Console Window"

        Me.LOG_MENU_HIDE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LOG_MENU_HIDE.Name = "LOG_MENU_HIDE"
        Me.LOG_MENU_HIDE.Size = New System.Drawing.Size(302, 22)
        Me.LOG_MENU_HIDE.Text = "Hide Log window (testing)"
        Me.LOG_MENU_HIDE.Visible = False

        Me.USER_SETTINGS_MANAGEMENT_CONSOLE.DropDown = Me.LOGS_MENU
        Me.USER_SETTINGS_MANAGEMENT_CONSOLE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_CONSOLE.Image = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.ICON_SYSTRAY_MANUAL
        Me.USER_SETTINGS_MANAGEMENT_CONSOLE.Name = "USER_SETTINGS_MANAGEMENT_CONSOLE"
        Me.USER_SETTINGS_MANAGEMENT_CONSOLE.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_CONSOLE.Text = "App Log / Console Menu"

        Me.TAB_CONTROL_LAUNCHERS.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.TAB_CONTROL_LAUNCHERS.AnimateTime = 200
        Me.TAB_CONTROL_LAUNCHERS.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CONTROL_LAUNCHERS.Controls.Add(Me.TAB_CONTROL_LAUNCHERS_SIMS)
        Me.TAB_CONTROL_LAUNCHERS.Controls.Add(Me.TAB_CONTROL_LAUNCHERS_EXT)
        Me.TAB_CONTROL_LAUNCHERS.Cursor = System.Windows.Forms.Cursors.Default
        Me.TAB_CONTROL_LAUNCHERS.IsDerivedStyle = True
        Me.TAB_CONTROL_LAUNCHERS.ItemSize = New System.Drawing.Size(100, 38)
        Me.TAB_CONTROL_LAUNCHERS.Location = New System.Drawing.Point(0, 60)
        Me.TAB_CONTROL_LAUNCHERS.Name = "TAB_CONTROL_LAUNCHERS"
        Me.TAB_CONTROL_LAUNCHERS.SelectedIndex = 0
        Me.TAB_CONTROL_LAUNCHERS.SelectedTextColor = System.Drawing.Color.White
        Me.TAB_CONTROL_LAUNCHERS.Size = New System.Drawing.Size(150, 712)
        Me.TAB_CONTROL_LAUNCHERS.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TAB_CONTROL_LAUNCHERS.Speed = 100
        Me.TAB_CONTROL_LAUNCHERS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_LAUNCHERS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_LAUNCHERS.TabIndex = 900
        Me.TAB_CONTROL_LAUNCHERS.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.TAB_CONTROL_LAUNCHERS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_LAUNCHERS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_LAUNCHERS.UnselectedTextColor = System.Drawing.Color.Gray
        Me.TAB_CONTROL_LAUNCHERS.UseAnimation = False

        Me.TAB_CONTROL_LAUNCHERS_SIMS.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_LAUNCHERS_SIMS.Controls.Add(Me.HOME_FLOW_SIM_LAUNCHERS)
        Me.TAB_CONTROL_LAUNCHERS_SIMS.Font = Nothing
        Me.TAB_CONTROL_LAUNCHERS_SIMS.ImageIndex = 0
        Me.TAB_CONTROL_LAUNCHERS_SIMS.ImageKey = Nothing
        Me.TAB_CONTROL_LAUNCHERS_SIMS.IsDerivedStyle = True
        Me.TAB_CONTROL_LAUNCHERS_SIMS.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_LAUNCHERS_SIMS.Name = "TAB_CONTROL_LAUNCHERS_SIMS"
        Me.TAB_CONTROL_LAUNCHERS_SIMS.Size = New System.Drawing.Size(142, 666)
        Me.TAB_CONTROL_LAUNCHERS_SIMS.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_LAUNCHERS_SIMS.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_LAUNCHERS_SIMS.TabIndex = 0
        Me.TAB_CONTROL_LAUNCHERS_SIMS.Text = "Launcher"
        Me.TAB_CONTROL_LAUNCHERS_SIMS.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_LAUNCHERS_SIMS.ThemeName = "MetroLight"
        Me.TAB_CONTROL_LAUNCHERS_SIMS.ToolTipText = Nothing

        Me.HOME_FLOW_SIM_LAUNCHERS.AutoScroll = True
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH_VR_OFF)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH_VR_ON)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH_MODELVIEWER)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_MT_MODE_TOGGLE)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_DIVIDER_LEFT_000)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH_DED_SERVER_MODE)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH_DED_SERVER_GUI)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_DIVIDER_LEFT_001)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH_UPDATE)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH_REPAIR)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_LAUNCH_CLEAN)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_DIVIDER_LEFT_002)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_PROCESS_DCS_BUTTON)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_PROCESS_DCS_SERVER_BUTTON)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_PROCESS_UPD_BUTTON)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_PROCESS_MDL_BUTTON)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_PROCESS_BUILD_SCANNER_BUTTON)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_PROCESS_MODULE_SCANNER_BUTTON)
        Me.HOME_FLOW_SIM_LAUNCHERS.Controls.Add(Me.HOME_PROCESS_APP_THREADS)
        Me.HOME_FLOW_SIM_LAUNCHERS.Location = New System.Drawing.Point(0, 0)
        Me.HOME_FLOW_SIM_LAUNCHERS.Name = "HOME_FLOW_SIM_LAUNCHERS"
        Me.HOME_FLOW_SIM_LAUNCHERS.Size = New System.Drawing.Size(140, 655)
        Me.HOME_FLOW_SIM_LAUNCHERS.TabIndex = 9946

        Me.HOME_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH.Location = New System.Drawing.Point(1, 2)
        Me.HOME_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH.Name = "HOME_LAUNCH"
        Me.HOME_LAUNCH.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH.TabIndex = 1001
        Me.HOME_LAUNCH.Text = "DCS LAUNCHER"
        Me.HOME_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH, "Launches ED's DCS Launcher *(Requires Launcher to be enabled in settings.)")
        Me.HOME_LAUNCH.UseVisualStyleBackColor = True

        Me.HOME_LAUNCH_VR_OFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH_VR_OFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH_VR_OFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH_VR_OFF.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH_VR_OFF.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH_VR_OFF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH_VR_OFF.Location = New System.Drawing.Point(1, 42)
        Me.HOME_LAUNCH_VR_OFF.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH_VR_OFF.Name = "HOME_LAUNCH_VR_OFF"
        Me.HOME_LAUNCH_VR_OFF.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH_VR_OFF.TabIndex = 1002
        Me.HOME_LAUNCH_VR_OFF.Text = "LAUNCH 2D"
        Me.HOME_LAUNCH_VR_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH_VR_OFF, "Launches Sim in 2D Mode")
        Me.HOME_LAUNCH_VR_OFF.UseVisualStyleBackColor = True

        Me.HOME_LAUNCH_VR_ON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH_VR_ON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH_VR_ON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH_VR_ON.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH_VR_ON.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH_VR_ON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH_VR_ON.Location = New System.Drawing.Point(1, 82)
        Me.HOME_LAUNCH_VR_ON.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH_VR_ON.Name = "HOME_LAUNCH_VR_ON"
        Me.HOME_LAUNCH_VR_ON.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH_VR_ON.TabIndex = 1003
        Me.HOME_LAUNCH_VR_ON.Text = "LAUNCH VR"
        Me.HOME_LAUNCH_VR_ON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH_VR_ON, "Launches Sim in VR Mode")
        Me.HOME_LAUNCH_VR_ON.UseVisualStyleBackColor = True

        Me.HOME_LAUNCH_MODELVIEWER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH_MODELVIEWER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH_MODELVIEWER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH_MODELVIEWER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH_MODELVIEWER.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH_MODELVIEWER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH_MODELVIEWER.Location = New System.Drawing.Point(1, 122)
        Me.HOME_LAUNCH_MODELVIEWER.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH_MODELVIEWER.Name = "HOME_LAUNCH_MODELVIEWER"
        Me.HOME_LAUNCH_MODELVIEWER.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH_MODELVIEWER.TabIndex = 1004
        Me.HOME_LAUNCH_MODELVIEWER.Text = "MODEL VIEWER"
        Me.HOME_LAUNCH_MODELVIEWER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH_MODELVIEWER, "Launches Sim Model Viewer")
        Me.HOME_LAUNCH_MODELVIEWER.UseVisualStyleBackColor = True

        Me.HOME_MT_MODE_TOGGLE.Appearance = System.Windows.Forms.Appearance.Button
        Me.HOME_MT_MODE_TOGGLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_MT_MODE_TOGGLE.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_MT_MODE_TOGGLE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_MT_MODE_TOGGLE.Location = New System.Drawing.Point(1, 162)
        Me.HOME_MT_MODE_TOGGLE.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_MT_MODE_TOGGLE.Name = "HOME_MT_MODE_TOGGLE"
        Me.HOME_MT_MODE_TOGGLE.Size = New System.Drawing.Size(138, 24)
        Me.HOME_MT_MODE_TOGGLE.TabIndex = 1005
        Me.HOME_MT_MODE_TOGGLE.Text = "Multi-Threading : OFF"
        Me.HOME_MT_MODE_TOGGLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HOME_MT_MODE_TOGGLE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HOME_MT_MODE_TOGGLE.UseVisualStyleBackColor = False

        Me.HOME_DIVIDER_LEFT_000.IsDerivedStyle = True
        Me.HOME_DIVIDER_LEFT_000.Location = New System.Drawing.Point(2, 190)
        Me.HOME_DIVIDER_LEFT_000.Margin = New System.Windows.Forms.Padding(2)
        Me.HOME_DIVIDER_LEFT_000.Name = "HOME_DIVIDER_LEFT_000"
        Me.HOME_DIVIDER_LEFT_000.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        Me.HOME_DIVIDER_LEFT_000.Size = New System.Drawing.Size(134, 4)
        Me.HOME_DIVIDER_LEFT_000.Style = MetroSet_UI.Enums.Style.Light
        Me.HOME_DIVIDER_LEFT_000.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.HOME_DIVIDER_LEFT_000.TabIndex = 9901
        Me.HOME_DIVIDER_LEFT_000.TabStop = False
        Me.HOME_DIVIDER_LEFT_000.ThemeAuthor = "Narwin"
        Me.HOME_DIVIDER_LEFT_000.ThemeName = "MetroLight"
        Me.HOME_DIVIDER_LEFT_000.Thickness = 1

        Me.HOME_LAUNCH_DED_SERVER_MODE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH_DED_SERVER_MODE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH_DED_SERVER_MODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH_DED_SERVER_MODE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH_DED_SERVER_MODE.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH_DED_SERVER_MODE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH_DED_SERVER_MODE.Location = New System.Drawing.Point(1, 198)
        Me.HOME_LAUNCH_DED_SERVER_MODE.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH_DED_SERVER_MODE.Name = "HOME_LAUNCH_DED_SERVER_MODE"
        Me.HOME_LAUNCH_DED_SERVER_MODE.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH_DED_SERVER_MODE.TabIndex = 1006
        Me.HOME_LAUNCH_DED_SERVER_MODE.Text = "SERVER MODE"
        Me.HOME_LAUNCH_DED_SERVER_MODE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH_DED_SERVER_MODE, "Launches Sim in Dedicated Server Mode")
        Me.HOME_LAUNCH_DED_SERVER_MODE.UseVisualStyleBackColor = True

        Me.HOME_LAUNCH_DED_SERVER_GUI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH_DED_SERVER_GUI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH_DED_SERVER_GUI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH_DED_SERVER_GUI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH_DED_SERVER_GUI.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH_DED_SERVER_GUI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH_DED_SERVER_GUI.Location = New System.Drawing.Point(1, 238)
        Me.HOME_LAUNCH_DED_SERVER_GUI.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH_DED_SERVER_GUI.Name = "HOME_LAUNCH_DED_SERVER_GUI"
        Me.HOME_LAUNCH_DED_SERVER_GUI.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH_DED_SERVER_GUI.TabIndex = 1007
        Me.HOME_LAUNCH_DED_SERVER_GUI.Text = "SERVER WEBGUI"
        Me.HOME_LAUNCH_DED_SERVER_GUI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH_DED_SERVER_GUI, "Launches Sim in Dedicated Server Mode")
        Me.HOME_LAUNCH_DED_SERVER_GUI.UseVisualStyleBackColor = True

        Me.HOME_DIVIDER_LEFT_001.IsDerivedStyle = True
        Me.HOME_DIVIDER_LEFT_001.Location = New System.Drawing.Point(2, 278)
        Me.HOME_DIVIDER_LEFT_001.Margin = New System.Windows.Forms.Padding(2)
        Me.HOME_DIVIDER_LEFT_001.Name = "HOME_DIVIDER_LEFT_001"
        Me.HOME_DIVIDER_LEFT_001.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        Me.HOME_DIVIDER_LEFT_001.Size = New System.Drawing.Size(134, 4)
        Me.HOME_DIVIDER_LEFT_001.Style = MetroSet_UI.Enums.Style.Light
        Me.HOME_DIVIDER_LEFT_001.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.HOME_DIVIDER_LEFT_001.TabIndex = 9902
        Me.HOME_DIVIDER_LEFT_001.TabStop = False
        Me.HOME_DIVIDER_LEFT_001.Text = "MetroSetDivider1"
        Me.HOME_DIVIDER_LEFT_001.ThemeAuthor = "Narwin"
        Me.HOME_DIVIDER_LEFT_001.ThemeName = "MetroLight"
        Me.HOME_DIVIDER_LEFT_001.Thickness = 1

        Me.HOME_LAUNCH_UPDATE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH_UPDATE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH_UPDATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH_UPDATE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH_UPDATE.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH_UPDATE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH_UPDATE.Location = New System.Drawing.Point(1, 286)
        Me.HOME_LAUNCH_UPDATE.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH_UPDATE.Name = "HOME_LAUNCH_UPDATE"
        Me.HOME_LAUNCH_UPDATE.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH_UPDATE.TabIndex = 1008
        Me.HOME_LAUNCH_UPDATE.Text = "UPDATE"
        Me.HOME_LAUNCH_UPDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH_UPDATE, "Launches ED Updater (Update Mode)")
        Me.HOME_LAUNCH_UPDATE.UseVisualStyleBackColor = True

        Me.HOME_LAUNCH_REPAIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH_REPAIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH_REPAIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH_REPAIR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH_REPAIR.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH_REPAIR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH_REPAIR.Location = New System.Drawing.Point(1, 326)
        Me.HOME_LAUNCH_REPAIR.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH_REPAIR.Name = "HOME_LAUNCH_REPAIR"
        Me.HOME_LAUNCH_REPAIR.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH_REPAIR.TabIndex = 1009
        Me.HOME_LAUNCH_REPAIR.Text = "REPAIR"
        Me.HOME_LAUNCH_REPAIR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH_REPAIR, "Launches ED Updater (Repair Mode)")
        Me.HOME_LAUNCH_REPAIR.UseVisualStyleBackColor = True

        Me.HOME_LAUNCH_CLEAN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_LAUNCH_CLEAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_LAUNCH_CLEAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_LAUNCH_CLEAN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.HOME_LAUNCH_CLEAN.ForeColor = System.Drawing.Color.Black
        Me.HOME_LAUNCH_CLEAN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_LAUNCH_CLEAN.Location = New System.Drawing.Point(1, 366)
        Me.HOME_LAUNCH_CLEAN.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_LAUNCH_CLEAN.Name = "HOME_LAUNCH_CLEAN"
        Me.HOME_LAUNCH_CLEAN.Size = New System.Drawing.Size(138, 36)
        Me.HOME_LAUNCH_CLEAN.TabIndex = 1010
        Me.HOME_LAUNCH_CLEAN.Text = "CLEAN"
        Me.HOME_LAUNCH_CLEAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_LAUNCH_CLEAN, "Launches ED Updater (Clean Mode)")
        Me.HOME_LAUNCH_CLEAN.UseVisualStyleBackColor = True

        Me.HOME_DIVIDER_LEFT_002.IsDerivedStyle = True
        Me.HOME_DIVIDER_LEFT_002.Location = New System.Drawing.Point(2, 406)
        Me.HOME_DIVIDER_LEFT_002.Margin = New System.Windows.Forms.Padding(2)
        Me.HOME_DIVIDER_LEFT_002.Name = "HOME_DIVIDER_LEFT_002"
        Me.HOME_DIVIDER_LEFT_002.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        Me.HOME_DIVIDER_LEFT_002.Size = New System.Drawing.Size(134, 4)
        Me.HOME_DIVIDER_LEFT_002.Style = MetroSet_UI.Enums.Style.Light
        Me.HOME_DIVIDER_LEFT_002.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.HOME_DIVIDER_LEFT_002.TabIndex = 9903
        Me.HOME_DIVIDER_LEFT_002.TabStop = False
        Me.HOME_DIVIDER_LEFT_002.Text = "MetroSetDivider1"
        Me.HOME_DIVIDER_LEFT_002.ThemeAuthor = "Narwin"
        Me.HOME_DIVIDER_LEFT_002.ThemeName = "MetroLight"
        Me.HOME_DIVIDER_LEFT_002.Thickness = 1

        Me.HOME_PROCESS_DCS_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PROCESS_DCS_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PROCESS_DCS_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PROCESS_DCS_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PROCESS_DCS_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_PROCESS_DCS_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_PROCESS_DCS_BUTTON.Location = New System.Drawing.Point(1, 414)
        Me.HOME_PROCESS_DCS_BUTTON.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_PROCESS_DCS_BUTTON.Name = "HOME_PROCESS_DCS_BUTTON"
        Me.HOME_PROCESS_DCS_BUTTON.Size = New System.Drawing.Size(138, 25)
        Me.HOME_PROCESS_DCS_BUTTON.TabIndex = 1011
        Me.HOME_PROCESS_DCS_BUTTON.Text = "ED SIM | 0 Processes"
        Me.HOME_PROCESS_DCS_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PROCESS_DCS_BUTTON, "Force Close Sim Process, Right Click to View List of Running Sim Processes")
        Me.HOME_PROCESS_DCS_BUTTON.UseVisualStyleBackColor = True

        Me.HOME_PROCESS_DCS_SERVER_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.Location = New System.Drawing.Point(1, 443)
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.Name = "HOME_PROCESS_DCS_SERVER_BUTTON"
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.Size = New System.Drawing.Size(138, 25)
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.TabIndex = 1012
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 0 Processes"
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PROCESS_DCS_SERVER_BUTTON, "Force Close Dedicated Server Process, Right Click to View List of Running Server P" &
        "rocesses")
        Me.HOME_PROCESS_DCS_SERVER_BUTTON.UseVisualStyleBackColor = True

        Me.HOME_PROCESS_UPD_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PROCESS_UPD_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PROCESS_UPD_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PROCESS_UPD_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PROCESS_UPD_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_PROCESS_UPD_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_PROCESS_UPD_BUTTON.Location = New System.Drawing.Point(1, 472)
        Me.HOME_PROCESS_UPD_BUTTON.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_PROCESS_UPD_BUTTON.Name = "HOME_PROCESS_UPD_BUTTON"
        Me.HOME_PROCESS_UPD_BUTTON.Size = New System.Drawing.Size(138, 25)
        Me.HOME_PROCESS_UPD_BUTTON.TabIndex = 1013
        Me.HOME_PROCESS_UPD_BUTTON.Text = "Updater | 0 Processes"
        Me.HOME_PROCESS_UPD_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PROCESS_UPD_BUTTON, "Force Close Updater Process")
        Me.HOME_PROCESS_UPD_BUTTON.UseVisualStyleBackColor = True

        Me.HOME_PROCESS_MDL_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PROCESS_MDL_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PROCESS_MDL_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PROCESS_MDL_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PROCESS_MDL_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_PROCESS_MDL_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_PROCESS_MDL_BUTTON.Location = New System.Drawing.Point(1, 501)
        Me.HOME_PROCESS_MDL_BUTTON.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_PROCESS_MDL_BUTTON.Name = "HOME_PROCESS_MDL_BUTTON"
        Me.HOME_PROCESS_MDL_BUTTON.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.HOME_PROCESS_MDL_BUTTON.Size = New System.Drawing.Size(138, 25)
        Me.HOME_PROCESS_MDL_BUTTON.TabIndex = 1014
        Me.HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 0 Processes"
        Me.HOME_PROCESS_MDL_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PROCESS_MDL_BUTTON, "Force Close Modelviewer Process")
        Me.HOME_PROCESS_MDL_BUTTON.UseVisualStyleBackColor = True

        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.Location = New System.Drawing.Point(1, 530)
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.Name = "HOME_PROCESS_BUILD_SCANNER_BUTTON"
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.Size = New System.Drawing.Size(138, 25)
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.TabIndex = 1015
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scanner : Idle"
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PROCESS_BUILD_SCANNER_BUTTON, "App Build Scanner Status (Click to Terminate Thread)")
        Me.HOME_PROCESS_BUILD_SCANNER_BUTTON.UseVisualStyleBackColor = True

        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.Location = New System.Drawing.Point(1, 559)
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.Name = "HOME_PROCESS_MODULE_SCANNER_BUTTON"
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.Size = New System.Drawing.Size(138, 25)
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.TabIndex = 1016
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.Text = "Module Scan : Idle"
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PROCESS_MODULE_SCANNER_BUTTON, "App Module Scanner Status (Click to Terminate Thread)")
        Me.HOME_PROCESS_MODULE_SCANNER_BUTTON.UseVisualStyleBackColor = True

        Me.HOME_PROCESS_APP_THREADS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_PROCESS_APP_THREADS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_PROCESS_APP_THREADS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_PROCESS_APP_THREADS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_PROCESS_APP_THREADS.ForeColor = System.Drawing.Color.Black
        Me.HOME_PROCESS_APP_THREADS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_PROCESS_APP_THREADS.Location = New System.Drawing.Point(1, 588)
        Me.HOME_PROCESS_APP_THREADS.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_PROCESS_APP_THREADS.Name = "HOME_PROCESS_APP_THREADS"
        Me.HOME_PROCESS_APP_THREADS.Size = New System.Drawing.Size(138, 25)
        Me.HOME_PROCESS_APP_THREADS.TabIndex = 9904
        Me.HOME_PROCESS_APP_THREADS.Text = "Application Threads"
        Me.HOME_PROCESS_APP_THREADS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_PROCESS_APP_THREADS, "App Thread Status")
        Me.HOME_PROCESS_APP_THREADS.UseVisualStyleBackColor = True

        Me.TAB_CONTROL_LAUNCHERS_EXT.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_LAUNCHERS_EXT.Controls.Add(Me.HOME_FLOW_EXT_APPS)
        Me.TAB_CONTROL_LAUNCHERS_EXT.Font = Nothing
        Me.TAB_CONTROL_LAUNCHERS_EXT.ImageIndex = 0
        Me.TAB_CONTROL_LAUNCHERS_EXT.ImageKey = Nothing
        Me.TAB_CONTROL_LAUNCHERS_EXT.IsDerivedStyle = True
        Me.TAB_CONTROL_LAUNCHERS_EXT.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_LAUNCHERS_EXT.Name = "TAB_CONTROL_LAUNCHERS_EXT"
        Me.TAB_CONTROL_LAUNCHERS_EXT.Size = New System.Drawing.Size(142, 666)
        Me.TAB_CONTROL_LAUNCHERS_EXT.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_LAUNCHERS_EXT.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_LAUNCHERS_EXT.TabIndex = 1
        Me.TAB_CONTROL_LAUNCHERS_EXT.Text = "Launcher"
        Me.TAB_CONTROL_LAUNCHERS_EXT.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_LAUNCHERS_EXT.ThemeName = "MetroLight"
        Me.TAB_CONTROL_LAUNCHERS_EXT.ToolTipText = Nothing

        Me.HOME_FLOW_EXT_APPS.BackColor = System.Drawing.Color.White
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_OVR_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_OCULUS_MIR_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_STEAMVR_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_OPENXR_TOOLKIT_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_OPENCOMPOSITE_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_TIR_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_OLYMPUS_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_TV_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_SRS_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_TS_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_C01_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_C02_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_C03_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_C04_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.Controls.Add(Me.HOME_C05_LAUNCH)
        Me.HOME_FLOW_EXT_APPS.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.HOME_FLOW_EXT_APPS.Location = New System.Drawing.Point(0, 0)
        Me.HOME_FLOW_EXT_APPS.Margin = New System.Windows.Forms.Padding(2)
        Me.HOME_FLOW_EXT_APPS.Name = "HOME_FLOW_EXT_APPS"
        Me.HOME_FLOW_EXT_APPS.Size = New System.Drawing.Size(140, 655)
        Me.HOME_FLOW_EXT_APPS.TabIndex = 9946
        Me.HOME_FLOW_EXT_APPS.WrapContents = False

        Me.HOME_OVR_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_OVR_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_OVR_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_OVR_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_OVR_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_OVR_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_OVR_LAUNCH.Location = New System.Drawing.Point(1, 2)
        Me.HOME_OVR_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_OVR_LAUNCH.Name = "HOME_OVR_LAUNCH"
        Me.HOME_OVR_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_OVR_LAUNCH.TabIndex = 1017
        Me.HOME_OVR_LAUNCH.Text = "Oculus VR"
        Me.HOME_OVR_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_OVR_LAUNCH, "Launches Oculus VR")
        Me.HOME_OVR_LAUNCH.UseVisualStyleBackColor = True

        Me.HOME_OCULUS_MIR_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_OCULUS_MIR_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_OCULUS_MIR_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_OCULUS_MIR_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_OCULUS_MIR_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_OCULUS_MIR_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_OCULUS_MIR_LAUNCH.Location = New System.Drawing.Point(1, 32)
        Me.HOME_OCULUS_MIR_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_OCULUS_MIR_LAUNCH.Name = "HOME_OCULUS_MIR_LAUNCH"
        Me.HOME_OCULUS_MIR_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_OCULUS_MIR_LAUNCH.TabIndex = 1018
        Me.HOME_OCULUS_MIR_LAUNCH.Text = "Oculus Mirror"
        Me.HOME_OCULUS_MIR_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_OCULUS_MIR_LAUNCH, "Launches Oculus Mirror")
        Me.HOME_OCULUS_MIR_LAUNCH.UseVisualStyleBackColor = True

        Me.HOME_STEAMVR_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_STEAMVR_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_STEAMVR_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_STEAMVR_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_STEAMVR_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_STEAMVR_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_STEAMVR_LAUNCH.Location = New System.Drawing.Point(1, 62)
        Me.HOME_STEAMVR_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_STEAMVR_LAUNCH.Name = "HOME_STEAMVR_LAUNCH"
        Me.HOME_STEAMVR_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_STEAMVR_LAUNCH.TabIndex = 1019
        Me.HOME_STEAMVR_LAUNCH.Text = "Steam VR"
        Me.HOME_STEAMVR_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_STEAMVR_LAUNCH, "Launches Steam VR")
        Me.HOME_STEAMVR_LAUNCH.UseVisualStyleBackColor = True

        Me.HOME_OPENXR_TOOLKIT_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.Location = New System.Drawing.Point(1, 92)
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.Name = "HOME_OPENXR_TOOLKIT_LAUNCH"
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.TabIndex = 1020
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.Text = "Open XR Toolkit"
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_OPENXR_TOOLKIT_LAUNCH, "Launches Open XR Companion Toolkit")
        Me.HOME_OPENXR_TOOLKIT_LAUNCH.UseVisualStyleBackColor = True

        Me.HOME_OPENCOMPOSITE_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_OPENCOMPOSITE_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_OPENCOMPOSITE_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_OPENCOMPOSITE_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_OPENCOMPOSITE_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_OPENCOMPOSITE_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_OPENCOMPOSITE_LAUNCH.Location = New System.Drawing.Point(1, 122)
        Me.HOME_OPENCOMPOSITE_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_OPENCOMPOSITE_LAUNCH.Name = "HOME_OPENCOMPOSITE_LAUNCH"
        Me.HOME_OPENCOMPOSITE_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_OPENCOMPOSITE_LAUNCH.TabIndex = 1021
        Me.HOME_OPENCOMPOSITE_LAUNCH.Text = "Open Composite"
        Me.HOME_OPENCOMPOSITE_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_OPENCOMPOSITE_LAUNCH, "Launches Open Composite")
        Me.HOME_OPENCOMPOSITE_LAUNCH.UseVisualStyleBackColor = True

        Me.HOME_TIR_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_TIR_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_TIR_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_TIR_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_TIR_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_TIR_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_TIR_LAUNCH.Location = New System.Drawing.Point(1, 152)
        Me.HOME_TIR_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_TIR_LAUNCH.Name = "HOME_TIR_LAUNCH"
        Me.HOME_TIR_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_TIR_LAUNCH.TabIndex = 1022
        Me.HOME_TIR_LAUNCH.Text = "Track IR"
        Me.HOME_TIR_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_TIR_LAUNCH, "Launches Track IR")
        Me.HOME_TIR_LAUNCH.UseVisualStyleBackColor = True

        Me.HOME_OLYMPUS_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_OLYMPUS_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_OLYMPUS_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_OLYMPUS_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_OLYMPUS_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_OLYMPUS_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_OLYMPUS_LAUNCH.Location = New System.Drawing.Point(1, 182)
        Me.HOME_OLYMPUS_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_OLYMPUS_LAUNCH.Name = "HOME_OLYMPUS_LAUNCH"
        Me.HOME_OLYMPUS_LAUNCH.Size = New System.Drawing.Size(138, 26)
        Me.HOME_OLYMPUS_LAUNCH.TabIndex = 1023
        Me.HOME_OLYMPUS_LAUNCH.Text = "Olympus Client"
        Me.HOME_OLYMPUS_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_OLYMPUS_LAUNCH, "Launches Olympus Client")
        Me.HOME_OLYMPUS_LAUNCH.UseVisualStyleBackColor = True

        Me.HOME_TV_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_TV_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_TV_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_TV_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_TV_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.HOME_TV_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HOME_TV_LAUNCH.Location = New System.Drawing.Point(1, 212)
        Me.HOME_TV_LAUNCH.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.HOME_TV_LAUNCH.Name = "HOME_TV_LAUNCH"
        Me.HOME_TV_LAUNCH.Size = New System.Drawing.Size(138, 26)

    End Sub

#End Region

End Class
