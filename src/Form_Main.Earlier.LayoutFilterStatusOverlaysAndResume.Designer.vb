Imports MetroSet_UI.Extensions
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Components
Imports System.ComponentModel
Partial Class Form_Main
    Inherits MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart60()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form_Main))
        MODULE_FILTER_STATUS.DropDownItems.AddRange(New ToolStripItem() {MODULE_FILTER_STATUS_INSTALLED, MODULE_FILTER_STATUS_NOTINSTALLED})
        MODULE_FILTER_STATUS.Name = "MODULE_FILTER_STATUS"
        MODULE_FILTER_STATUS.Size = New Size(266, 24)
        MODULE_FILTER_STATUS.Text = "By Module Installed Status"
        MODULE_FILTER_STATUS_INSTALLED.Checked = True
        MODULE_FILTER_STATUS_INSTALLED.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_STATUS_INSTALLED.Name = "MODULE_FILTER_STATUS_INSTALLED"
        MODULE_FILTER_STATUS_INSTALLED.Size = New Size(156, 24)
        MODULE_FILTER_STATUS_INSTALLED.Text = "Installed"
        MODULE_FILTER_STATUS_NOTINSTALLED.Checked = True
        MODULE_FILTER_STATUS_NOTINSTALLED.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_STATUS_NOTINSTALLED.Name = "MODULE_FILTER_STATUS_NOTINSTALLED"
        MODULE_FILTER_STATUS_NOTINSTALLED.Size = New Size(156, 24)
        MODULE_FILTER_STATUS_NOTINSTALLED.Text = "Not Installed"
        MODULE_FILTER_SEPARATOR_04.Name = "MODULE_FILTER_SEPARATOR_04"
        MODULE_FILTER_SEPARATOR_04.Size = New Size(263, 6)
        MODULE_FILTER_STATUS_RESET.Name = "MODULE_FILTER_STATUS_RESET"
        MODULE_FILTER_STATUS_RESET.Size = New Size(266, 24)
        MODULE_FILTER_STATUS_RESET.Text = "Reset All Filters"
        MODULE_FILTER_SEPARATOR_05.Name = "MODULE_FILTER_SEPARATOR_05"
        MODULE_FILTER_SEPARATOR_05.Size = New Size(263, 6)
        MODULE_FILTER_CHECK_ALL.Name = "MODULE_FILTER_CHECK_ALL"
        MODULE_FILTER_CHECK_ALL.Size = New Size(266, 24)
        MODULE_FILTER_CHECK_ALL.Text = "Check All Modules In Category"
        MODULE_FILTER_CHECK_ALL.ToolTipText = "Checks all modules in the current Module Category"
        MODULE_FILTER_UNCHECK_ALL.Name = "MODULE_FILTER_UNCHECK_ALL"
        MODULE_FILTER_UNCHECK_ALL.Size = New Size(266, 24)
        MODULE_FILTER_UNCHECK_ALL.Text = "Un-Check All Modules In Category"
        MODULE_FILTER_UNCHECK_ALL.ToolTipText = "Un-Checks all modules in the current Module Category"
        PictureBox_LOGO.BackColor = Color.Transparent
        PictureBox_LOGO.BackgroundImageLayout = ImageLayout.Stretch
        PictureBox_LOGO.Image = My.Resources.Resources.TELDEVIK_2023_LOGO
        PictureBox_LOGO.Location = New Point(10, 6)
        PictureBox_LOGO.Name = "PictureBox_LOGO"
        PictureBox_LOGO.Size = New Size(140, 45)
        PictureBox_LOGO.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox_LOGO.TabIndex = 5
        PictureBox_LOGO.TabStop = False
        Timer_SCHEDULED_UPDATE_ALL.Interval = 1000
        CheckBox_MT_MODE_ENABLE.Appearance = Appearance.Button
        CheckBox_MT_MODE_ENABLE.AutoSize = True
        CheckBox_MT_MODE_ENABLE.FlatStyle = FlatStyle.Flat
        CheckBox_MT_MODE_ENABLE.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CheckBox_MT_MODE_ENABLE.ImageAlign = ContentAlignment.MiddleLeft
        CheckBox_MT_MODE_ENABLE.Location = New Point(10, 134)
        CheckBox_MT_MODE_ENABLE.Margin = New Padding(0)
        CheckBox_MT_MODE_ENABLE.Name = "CheckBox_MT_MODE_ENABLE"
        CheckBox_MT_MODE_ENABLE.Size = New Size(131, 23)
        CheckBox_MT_MODE_ENABLE.TabIndex = 1004
        CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : OFF"
        CheckBox_MT_MODE_ENABLE.TextAlign = ContentAlignment.TopCenter
        CheckBox_MT_MODE_ENABLE.TextImageRelation = TextImageRelation.ImageBeforeText
        CheckBox_MT_MODE_ENABLE.UseVisualStyleBackColor = False
        MetroSetDivider_MENU_003.IsDerivedStyle = True
        MetroSetDivider_MENU_003.Location = New Point(11, 418)
        MetroSetDivider_MENU_003.Name = "MetroSetDivider_MENU_003"
        MetroSetDivider_MENU_003.Orientation = DividerStyle.Horizontal
        MetroSetDivider_MENU_003.Size = New Size(138, 4)
        MetroSetDivider_MENU_003.Style = Style.Light
        MetroSetDivider_MENU_003.StyleManager = StyleManager1
        MetroSetDivider_MENU_003.TabIndex = 9903
        MetroSetDivider_MENU_003.TabStop = False
        MetroSetDivider_MENU_003.Text = "MetroSetDivider4"
        MetroSetDivider_MENU_003.ThemeAuthor = "Narwin"
        MetroSetDivider_MENU_003.ThemeName = "MetroLight"
        MetroSetDivider_MENU_003.Thickness = 1
        MetroSetLabel_HEADER_LABEL.Font = New Font("Segoe UI", 12.0F)
        MetroSetLabel_HEADER_LABEL.IsDerivedStyle = True
        MetroSetLabel_HEADER_LABEL.Location = New Point(156, 5)
        MetroSetLabel_HEADER_LABEL.Margin = New Padding(0)
        MetroSetLabel_HEADER_LABEL.Name = "MetroSetLabel_HEADER_LABEL"
        MetroSetLabel_HEADER_LABEL.Size = New Size(830, 20)
        MetroSetLabel_HEADER_LABEL.Style = Style.Light
        MetroSetLabel_HEADER_LABEL.StyleManager = StyleManager1
        MetroSetLabel_HEADER_LABEL.TabIndex = 4530
        MetroSetLabel_HEADER_LABEL.Text = "DCS UPDATER / LAUNCHER GUI UTILITY, VERSION: X.X.X.XX, BUILD: X.XX.XXXX."
        MetroSetLabel_HEADER_LABEL.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_HEADER_LABEL.ThemeAuthor = "Narwin"
        MetroSetLabel_HEADER_LABEL.ThemeName = "MetroLight"
        MetroSetLabel_OVERLAYS.Font = New Font("Segoe UI", 10.0F, FontStyle.Underline)
        MetroSetLabel_OVERLAYS.IsDerivedStyle = True
        MetroSetLabel_OVERLAYS.Location = New Point(0, 419)
        MetroSetLabel_OVERLAYS.Name = "MetroSetLabel_OVERLAYS"
        MetroSetLabel_OVERLAYS.Size = New Size(324, 18)
        MetroSetLabel_OVERLAYS.Style = Style.Light
        MetroSetLabel_OVERLAYS.StyleManager = StyleManager1
        MetroSetLabel_OVERLAYS.TabIndex = 5146
        MetroSetLabel_OVERLAYS.Text = "Player Overlay Options"
        MetroSetLabel_OVERLAYS.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_OVERLAYS.ThemeAuthor = "Narwin"
        MetroSetLabel_OVERLAYS.ThemeName = "MetroLight"
        MetroSetLabel_OVERLAYS.Visible = False
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.BackColor = Color.Transparent
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.BackgroundColor = Color.Empty
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.BorderColor = Color.FromArgb(CByte(165), CByte(159), CByte(147))
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.CheckColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.Cursor = Cursors.Hand
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.DisabledCheckColor = Color.FromArgb(CByte(100), CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.DisabledUnCheckColor = Color.FromArgb(CByte(200), CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.IsDerivedStyle = True
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.Location = New Point(251, 465)
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.Name = "MetroSetSwitch_OVERLAY_COMPASS_TAPE"
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.Size = New Size(58, 22)
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.Style = Style.Light
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.StyleManager = StyleManager1
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.Switched = False
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.SymbolColor = Color.FromArgb(CByte(92), CByte(92), CByte(92))
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.TabIndex = 5152
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.ThemeAuthor = "Narwin"
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetSwitch_OVERLAY_COMPASS_TAPE, "Enables Flight Control Stick Rendering in Cockpit View")
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.UnCheckColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetSwitch_OVERLAY_COMPASS_TAPE.Visible = False
        MetroSetSwitch_OVERLAY_TAC_MAP.BackColor = Color.Transparent
        MetroSetSwitch_OVERLAY_TAC_MAP.BackgroundColor = Color.Empty
        MetroSetSwitch_OVERLAY_TAC_MAP.BorderColor = Color.FromArgb(CByte(165), CByte(159), CByte(147))
        MetroSetSwitch_OVERLAY_TAC_MAP.CheckColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_OVERLAY_TAC_MAP.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetSwitch_OVERLAY_TAC_MAP.Cursor = Cursors.Hand
        MetroSetSwitch_OVERLAY_TAC_MAP.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_OVERLAY_TAC_MAP.DisabledCheckColor = Color.FromArgb(CByte(100), CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_OVERLAY_TAC_MAP.DisabledUnCheckColor = Color.FromArgb(CByte(200), CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_OVERLAY_TAC_MAP.IsDerivedStyle = True
        MetroSetSwitch_OVERLAY_TAC_MAP.Location = New Point(251, 440)
        MetroSetSwitch_OVERLAY_TAC_MAP.Name = "MetroSetSwitch_OVERLAY_TAC_MAP"
        MetroSetSwitch_OVERLAY_TAC_MAP.Size = New Size(58, 22)
        MetroSetSwitch_OVERLAY_TAC_MAP.Style = Style.Light
        MetroSetSwitch_OVERLAY_TAC_MAP.StyleManager = StyleManager1
        MetroSetSwitch_OVERLAY_TAC_MAP.Switched = False
        MetroSetSwitch_OVERLAY_TAC_MAP.SymbolColor = Color.FromArgb(CByte(92), CByte(92), CByte(92))
        MetroSetSwitch_OVERLAY_TAC_MAP.TabIndex = 5151
        MetroSetSwitch_OVERLAY_TAC_MAP.ThemeAuthor = "Narwin"
        MetroSetSwitch_OVERLAY_TAC_MAP.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetSwitch_OVERLAY_TAC_MAP, "Enables Pilot Body Rendering in Cockpit View")
        MetroSetSwitch_OVERLAY_TAC_MAP.UnCheckColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetSwitch_OVERLAY_TAC_MAP.Visible = False
        MetroSetSwitch_OVERLAY_AC_MODE.BackColor = Color.Transparent
        MetroSetSwitch_OVERLAY_AC_MODE.BackgroundColor = Color.Empty
        MetroSetSwitch_OVERLAY_AC_MODE.BorderColor = Color.FromArgb(CByte(165), CByte(159), CByte(147))
        MetroSetSwitch_OVERLAY_AC_MODE.CheckColor = Color.FromArgb(CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_OVERLAY_AC_MODE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MetroSetSwitch_OVERLAY_AC_MODE.Cursor = Cursors.Hand
        MetroSetSwitch_OVERLAY_AC_MODE.DisabledBorderColor = Color.FromArgb(CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_OVERLAY_AC_MODE.DisabledCheckColor = Color.FromArgb(CByte(100), CByte(65), CByte(177), CByte(225))
        MetroSetSwitch_OVERLAY_AC_MODE.DisabledUnCheckColor = Color.FromArgb(CByte(200), CByte(205), CByte(205), CByte(205))
        MetroSetSwitch_OVERLAY_AC_MODE.IsDerivedStyle = True
        MetroSetSwitch_OVERLAY_AC_MODE.Location = New Point(251, 490)
        MetroSetSwitch_OVERLAY_AC_MODE.Name = "MetroSetSwitch_OVERLAY_AC_MODE"
        MetroSetSwitch_OVERLAY_AC_MODE.Size = New Size(58, 22)
        MetroSetSwitch_OVERLAY_AC_MODE.Style = Style.Light
        MetroSetSwitch_OVERLAY_AC_MODE.StyleManager = StyleManager1
        MetroSetSwitch_OVERLAY_AC_MODE.Switched = False
        MetroSetSwitch_OVERLAY_AC_MODE.SymbolColor = Color.FromArgb(CByte(92), CByte(92), CByte(92))
        MetroSetSwitch_OVERLAY_AC_MODE.TabIndex = 5150
        MetroSetSwitch_OVERLAY_AC_MODE.ThemeAuthor = "Narwin"
        MetroSetSwitch_OVERLAY_AC_MODE.ThemeName = "MetroLight"
        ToolTip1.SetToolTip(MetroSetSwitch_OVERLAY_AC_MODE, "Enables G-Forces Pilot Head Movement")
        MetroSetSwitch_OVERLAY_AC_MODE.UnCheckColor = Color.FromArgb(CByte(155), CByte(155), CByte(155))
        MetroSetSwitch_OVERLAY_AC_MODE.Visible = False
        MetroSetLabel_OVERLAY_COMPASS_TAPE.Font = New Font("Segoe UI", 10.0F)
        MetroSetLabel_OVERLAY_COMPASS_TAPE.IsDerivedStyle = True
        MetroSetLabel_OVERLAY_COMPASS_TAPE.Location = New Point(7, 466)
        MetroSetLabel_OVERLAY_COMPASS_TAPE.Name = "MetroSetLabel_OVERLAY_COMPASS_TAPE"
        MetroSetLabel_OVERLAY_COMPASS_TAPE.Size = New Size(282, 20)
        MetroSetLabel_OVERLAY_COMPASS_TAPE.Style = Style.Light
        MetroSetLabel_OVERLAY_COMPASS_TAPE.StyleManager = StyleManager1
        MetroSetLabel_OVERLAY_COMPASS_TAPE.TabIndex = 5149
        MetroSetLabel_OVERLAY_COMPASS_TAPE.Text = "Enable Compass Tape Overlay"
        MetroSetLabel_OVERLAY_COMPASS_TAPE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_OVERLAY_COMPASS_TAPE.ThemeAuthor = "Narwin"
        MetroSetLabel_OVERLAY_COMPASS_TAPE.ThemeName = "MetroLight"
        MetroSetLabel_OVERLAY_COMPASS_TAPE.Visible = False
        MetroSetLabel_OVERLAY_TAC_MAP.Font = New Font("Segoe UI", 10.0F)
        MetroSetLabel_OVERLAY_TAC_MAP.IsDerivedStyle = True
        MetroSetLabel_OVERLAY_TAC_MAP.Location = New Point(7, 441)
        MetroSetLabel_OVERLAY_TAC_MAP.Name = "MetroSetLabel_OVERLAY_TAC_MAP"
        MetroSetLabel_OVERLAY_TAC_MAP.Size = New Size(282, 20)
        MetroSetLabel_OVERLAY_TAC_MAP.Style = Style.Light
        MetroSetLabel_OVERLAY_TAC_MAP.StyleManager = StyleManager1
        MetroSetLabel_OVERLAY_TAC_MAP.TabIndex = 5148
        MetroSetLabel_OVERLAY_TAC_MAP.Text = "Enable Tactical Map Overlay"
        MetroSetLabel_OVERLAY_TAC_MAP.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_OVERLAY_TAC_MAP.ThemeAuthor = "Narwin"
        MetroSetLabel_OVERLAY_TAC_MAP.ThemeName = "MetroLight"
        MetroSetLabel_OVERLAY_TAC_MAP.Visible = False
        MetroSetLabel_OVERLAY_AC_MODE.Font = New Font("Segoe UI", 10.0F)
        MetroSetLabel_OVERLAY_AC_MODE.IsDerivedStyle = True
        MetroSetLabel_OVERLAY_AC_MODE.Location = New Point(6, 491)
        MetroSetLabel_OVERLAY_AC_MODE.Name = "MetroSetLabel_OVERLAY_AC_MODE"
        MetroSetLabel_OVERLAY_AC_MODE.Size = New Size(282, 20)
        MetroSetLabel_OVERLAY_AC_MODE.Style = Style.Light
        MetroSetLabel_OVERLAY_AC_MODE.StyleManager = StyleManager1
        MetroSetLabel_OVERLAY_AC_MODE.TabIndex = 5147
        MetroSetLabel_OVERLAY_AC_MODE.Text = "Enable Aircraft Mode Overlay"
        MetroSetLabel_OVERLAY_AC_MODE.TextAlign = ContentAlignment.MiddleLeft
        MetroSetLabel_OVERLAY_AC_MODE.ThemeAuthor = "Narwin"
        MetroSetLabel_OVERLAY_AC_MODE.ThemeName = "MetroLight"
        MetroSetLabel_OVERLAY_AC_MODE.Visible = False
        AllowResize = False
        AutoScaleMode = AutoScaleMode.None
        BackColor = Color.White
        ClientSize = New Size(1400, 850)
        ControlBox = False
        Controls.Add(MetroSetLabel_LOAD_PERCENT)
        Controls.Add(MetroSetProgressBar_MAIN_01)
        Controls.Add(Button_PROCESS_DCS_SERVER)
        Controls.Add(Button_HOME_MINI)
        Controls.Add(MetroSetLabel_HEADER_LABEL)
        Controls.Add(Label_ELAPSED_UPD)
        Controls.Add(MetroSetDivider_MENU_003)
        Controls.Add(Button_HOME_DEDSERV_GUI)
        Controls.Add(CheckBox_MT_MODE_ENABLE)
        Controls.Add(Button_ED_CDN)
        Controls.Add(Button_HOME_MINIMIZE)
        Controls.Add(Button_HOME_CLOSE)
        Controls.Add(Button_BUILD_SCANNER)
        Controls.Add(Button_MODULE_SCANNER)
        Controls.Add(Button_HOME_MODELVIEWER)
        Controls.Add(Button_HOME_LAUNCH_VR_ON)
        Controls.Add(Button_HOME_DEDSERV)
        Controls.Add(Button_HOME_LAUNCH_VR_OFF)
        Controls.Add(Button_HOME_CLEAN)
        Controls.Add(Button_HOME_UPDATE)
        Controls.Add(Button_HOME_REPAIR)
        Controls.Add(Button_Network)
        Controls.Add(Button_HOME_LAUNCH)
        Controls.Add(Button_PROCESS_MDL)
        Controls.Add(Button_PROCESS_UPD)
        Controls.Add(Button_TELDEVIK_SERVER)
        Controls.Add(Button_ED_SERVER)
        Controls.Add(Button_PROCESS_DCS)
        Controls.Add(Button_HOME_OPENXR_TOOLKIT)
        Controls.Add(MetroSetLabel_LOG_LABEL)
        Controls.Add(Label_APP_ELAPSED)
        Controls.Add(Label_APP_STATUS)
        Controls.Add(Button_HOME_C05_LAUNCH)
        Controls.Add(Button_HOME_C01_LAUNCH)
        Controls.Add(Button_HOME_C04_LAUNCH)
        Controls.Add(Button_HOME_C02_LAUNCH)
        Controls.Add(Button_HOME_C03_LAUNCH)
        Controls.Add(Label_ELAPSED)
        Controls.Add(Button_HOME_OPENCOMPOSITE_LAUNCH)
        Controls.Add(Label_STATUS)
        Controls.Add(Button_HOME_SVR_LAUNCH)
        Controls.Add(Button_PRESETS)
        Controls.Add(Button_HOME_MIR_LAUNCH)
        Controls.Add(Button_HOME_OVR_LAUNCH)
        Controls.Add(Button_HOME_SRS_LAUNCH)
        Controls.Add(Button_BUILDS)
        Controls.Add(Button_HOME_TV_LAUNCH)
        Controls.Add(Button_HOME_TIR_LAUNCH)
        Controls.Add(Button_HOME_TS_LAUNCH)
        Controls.Add(MetroSetDivider_LEFT_003)
        Controls.Add(MetroSetDivider_LEFT_001)
        Controls.Add(MetroSetDivider_LEFT_002)
        Controls.Add(MetroSetTabControl_MAIN)
        Controls.Add(PictureBox_LOGO)
        Controls.Add(TextBox_LOG_NEWUI)
        Controls.Add(Button_SCAN_DCS_PROCESSES)
        Controls.Add(MetroSetLabel_HOME_PROCESSES)
        Controls.Add(Label_ELAPSED_MV)
        Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        HeaderHeight = 30
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        MaximumSize = New Size(1400, 850)
        MinimumSize = New Size(1400, 850)
        Name = "Form_Main"
        Padding = New System.Windows.Forms.Padding(12, 90, 12, 12)
        ShowLeftRect = False
        ShowTitle = False
        SizeGripStyle = SizeGripStyle.Hide
        StartPosition = FormStartPosition.CenterScreen
        StyleManager = StyleManager1
        Text = "DCS UPDATER / LAUNCHER GUI UTILITY, VERSION: X.X.X.XX, BUILD: X.XX.XXXX."
        ThemeName = "MetroLight"
        MetroSetTabControl_MAIN.ResumeLayout(False)
        TAB_CONTROL_MAIN_HOME.ResumeLayout(False)
        TAB_CONTROL_MAIN_HOME.PerformLayout()
        TAB_CONTROL_MAIN_BUILD_MANAGE.ResumeLayout(False)
        MetroSetTabControl_BUILD_MGMNT.ResumeLayout(False)
        TAB_CONTROL_BUILD_MGMENT_SIM.ResumeLayout(False)
        CType(Chart_BUILD_STATS, ComponentModel.ISupportInitialize).EndInit()
        TAB_CONTROL_BUILD_MGMENT_SG.ResumeLayout(False)
        CType(Chart_USER_STATS, ComponentModel.ISupportInitialize).EndInit()
        TAB_CONTROL_MAIN_MODULES.ResumeLayout(False)
        MetroSetTabControl_MODULES.ResumeLayout(False)
        TAB_CONTROL_MODULE_HOME.ResumeLayout(False)
        CType(MODULE_CHART_SIZE, ComponentModel.ISupportInitialize).EndInit()
        CType(MODULE_CHART_TYPE, ComponentModel.ISupportInitialize).EndInit()
        TAB_CONTROL_MODULE_JETS.ResumeLayout(False)
        FLOW_PANEL_JETS.ResumeLayout(False)
        Panel_A10A.ResumeLayout(False)
        Panel_A10Cv1.ResumeLayout(False)
        Panel_A10Cv2.ResumeLayout(False)
        Panel_AJS37.ResumeLayout(False)
        Panel_AV8B.ResumeLayout(False)
        Panel_C101.ResumeLayout(False)
        Panel_F14AB.ResumeLayout(False)
        Panel_F15C.ResumeLayout(False)
        Panel_F15E.ResumeLayout(False)
        Panel_F16CM.ResumeLayout(False)
        Panel_F18C.ResumeLayout(False)
        Panel_F5E.ResumeLayout(False)
        Panel_F86F.ResumeLayout(False)
        Panel_FC3.ResumeLayout(False)
        Panel_JF17.ResumeLayout(False)
        Panel_L39CZA.ResumeLayout(False)
        Panel_MB339.ResumeLayout(False)
        Panel_MF1.ResumeLayout(False)
        Panel_M2K.ResumeLayout(False)
        Panel_MIG15.ResumeLayout(False)
        Panel_MIG19.ResumeLayout(False)
        Panel_MIG21.ResumeLayout(False)
        Panel_MIG29.ResumeLayout(False)
        Panel_SU25A.ResumeLayout(False)
        Panel_SU25T.ResumeLayout(False)
        Panel_SU27.ResumeLayout(False)
        Panel_SU33.ResumeLayout(False)
        TAB_CONTROL_MODULE_PROPELLERS.ResumeLayout(False)
        FLOW_PANEL_PROPELLER.ResumeLayout(False)
        Panel_BF109K4.ResumeLayout(False)
        Panel_CEII.ResumeLayout(False)
        Panel_FW190A8.ResumeLayout(False)
        Panel_FW190D9.ResumeLayout(False)
        Panel_I16.ResumeLayout(False)
        Panel_MOSQUITO.ResumeLayout(False)
        Panel_P47D.ResumeLayout(False)
        Panel_P51D.ResumeLayout(False)
        Panel_SPITFIRE.ResumeLayout(False)
        Panel_TF51D.ResumeLayout(False)
        Panel_YAK52.ResumeLayout(False)
        TAB_CONTROL_MODULE_HELICOPTERS.ResumeLayout(False)
        FLOW_PANEL_ROTARY.ResumeLayout(False)
        Panel_AH64D.ResumeLayout(False)
        Panel_KA50v2.ResumeLayout(False)
        Panel_KA50v3.ResumeLayout(False)
        Panel_MI24P.ResumeLayout(False)
        Panel_MI8MTV2.ResumeLayout(False)
        Panel_SA342.ResumeLayout(False)
        Panel_UH1H.ResumeLayout(False)
        TAB_CONTROL_MODULE_CAMPAIGNS.ResumeLayout(False)
        FLOW_PANEL_CAMPAIGNS.ResumeLayout(False)
        Panel_CPN_SU27_TUA.ResumeLayout(False)
        Panel_CPN_KA50_TR.ResumeLayout(False)
        Panel_CPN_A10C_TEW.ResumeLayout(False)
        Panel_CPN_F15C_RF162.ResumeLayout(False)
        Panel_CPN_A10C_RF162.ResumeLayout(False)
        Panel_CPN_A10C_BFT.ResumeLayout(False)
        Panel_CPN_P51D_HS.ResumeLayout(False)
        Panel_CPN_MULTI_TMR.ResumeLayout(False)
        Panel_CPN_A10C_OPFRY.ResumeLayout(False)
        Panel_CPN_A10C_AFT.ResumeLayout(False)
        Panel_CPN_F5E_AGB.ResumeLayout(False)
        Panel_CPN_MI8_TBC.ResumeLayout(False)
        Panel_CPN_A10C_SSC.ResumeLayout(False)
        Panel_CPN_F5E_AGA.ResumeLayout(False)
        Panel_CPN_UH1H_ARGO.ResumeLayout(False)
        Panel_CPN_MI8_TOF.ResumeLayout(False)
        Panel_CPN_A10C_TTQ.ResumeLayout(False)
        Panel_CPN_SPIT_OEP.ResumeLayout(False)
        Panel_CPN_F15C_TGW.ResumeLayout(False)
        Panel_CPN_P51D_CHRN.ResumeLayout(False)
        Panel_CPN_AJS_RF162.ResumeLayout(False)
        Panel_CPN_F15C_AGB.ResumeLayout(False)
        Panel_CPN_L39ZA_KUR.ResumeLayout(False)
        Panel_CPN_M2K_RF162.ResumeLayout(False)
        Panel_CPN_MULTI_MOTH.ResumeLayout(False)
        Panel_CPN_SPIT_TBS.ResumeLayout(False)
        Panel_CPN_CAR_FLG.ResumeLayout(False)
        Panel_CPN_P51D_BNB.ResumeLayout(False)
        Panel_CPN_A10C_TEWv3.ResumeLayout(False)
        Panel_CPN_F18_AGB.ResumeLayout(False)
        Panel_CPN_BF109K4_JAG.ResumeLayout(False)
        Panel_CPN_UH1H_WA.ResumeLayout(False)
        Panel_CPN_F86F_HOY.ResumeLayout(False)
        Panel_CPN_F18_SH2.ResumeLayout(False)
        Panel_CPN_MI8_TC.ResumeLayout(False)
        Panel_CPN_F18_RO.ResumeLayout(False)
        Panel_CPN_FW190A8_HOR.ResumeLayout(False)
        Panel_CPN_F14_ZN5.ResumeLayout(False)
        Panel_CPN_AV8B_SW.ResumeLayout(False)
        Panel_CPN_F18_OPON.ResumeLayout(False)
        Panel_CPN_F5E_BSR.ResumeLayout(False)
        Panel_CPN_F16_RF211.ResumeLayout(False)
        Panel_CPN_F18_RS.ResumeLayout(False)
        Panel_CPN_A10C_OPFR.ResumeLayout(False)
        Panel_CPN_KA50_TP.ResumeLayout(False)
        Panel_CPN_P47D_TWP.ResumeLayout(False)
        Panel_CPN_F14_FTB.ResumeLayout(False)
        Panel_CPN_F18_ROTPL.ResumeLayout(False)
        Panel_CPN_MIG21_CP.ResumeLayout(False)
        Panel_CPN_MIG21_BOK.ResumeLayout(False)
        Panel_CPN_A10C_IF.ResumeLayout(False)
        Panel_CPN_UH1H_PL.ResumeLayout(False)
        Panel_CPN_F18_OCN.ResumeLayout(False)
        Panel_CPN_MULTI_MAD.ResumeLayout(False)
        Panel_CPN_AV8B_OHF.ResumeLayout(False)
        Panel_CPN_A10C_OAS.ResumeLayout(False)
        Panel_CPN_F14_OSW.ResumeLayout(False)
        Panel_CPN_SPIT_BWBW.ResumeLayout(False)
        Panel_CPN_JF17_MAD.ResumeLayout(False)
        Panel_CPN_F18_RODF.ResumeLayout(False)
        Panel_CPN_F18_ROTPL2.ResumeLayout(False)
        Panel_CPN_AH64_MAD.ResumeLayout(False)
        Panel_CPN_F14_SAA.ResumeLayout(False)
        Panel_CPN_MOS_VFV.ResumeLayout(False)
        Panel_CPN_AV8B_TKC.ResumeLayout(False)
        Panel_CPN_F18_IRC.ResumeLayout(False)
        Panel_CPN_F18C_FS.ResumeLayout(False)
        Panel_CPN_UH1H_TLS.ResumeLayout(False)
        TAB_CONTROL_MODULE_THEATERS.ResumeLayout(False)
        FLOW_PANEL_THEATERS.ResumeLayout(False)
        Panel_TRN_CAUCASUS.ResumeLayout(False)
        Panel_TRN_NTTR.ResumeLayout(False)
        Panel_TRN_NORMANDY1.ResumeLayout(False)
        Panel_TRN_PERSIANGULF.ResumeLayout(False)
        Panel_TRN_CHANNEL.ResumeLayout(False)
        Panel_TRN_SYRIA.ResumeLayout(False)
        Panel_TRN_MARIANAS_MDN.ResumeLayout(False)
        Panel_TRN_FALKLANDS.ResumeLayout(False)
        Panel_TRN_SINAI.ResumeLayout(False)
        TAB_CONTROL_MODULE_ASSETPACKS.ResumeLayout(False)
        FLOW_PANEL_ASSETPACKS.ResumeLayout(False)
        Panel_CA.ResumeLayout(False)
        Panel_WW2ASSETS.ResumeLayout(False)
        Panel_CVN.ResumeLayout(False)
        Panel_TEST.ResumeLayout(False)
        Panel_TEST.PerformLayout()
        TAB_CONTROL_MODULE_TECHNOLOGIES.ResumeLayout(False)
        FLOW_PANEL_GPS.ResumeLayout(False)
        Panel_GPS_CORE.ResumeLayout(False)
        Panel_GPS_L39C.ResumeLayout(False)
        Panel_GPS_C101CC.ResumeLayout(False)
        Panel_GPS_C101EB.ResumeLayout(False)
        Panel_GPS_MI8MTV2.ResumeLayout(False)
        Panel_GPS_SA342.ResumeLayout(False)
        TAB_CONTROL_MODULE_UTILITES.ResumeLayout(False)
        FLOW_PANEL_UTILITIES.ResumeLayout(False)
        Panel_TACVIEW.ResumeLayout(False)
        Panel_SRS.ResumeLayout(False)
        TAB_CONTROL_MODULE_UNLICENSED.ResumeLayout(False)
        FLOW_PANEL_UNLICENSED.ResumeLayout(False)
        Panel_A4EC_FREE.ResumeLayout(False)
        Panel_MB339_FREE.ResumeLayout(False)
        Panel_T45C_FREE.ResumeLayout(False)
        Panel_UH60L_FREE.ResumeLayout(False)
        TAB_CONTROL_MODULE_UNSUPPORTED.ResumeLayout(False)
        FLOW_PANEL_UNSUPPORTED.ResumeLayout(False)
        Panel_HAWK.ResumeLayout(False)
        Panel_TRAIN_CORE.ResumeLayout(False)
        Panel_TRAIN_A10A.ResumeLayout(False)
        Panel_TRAIN_F15C.ResumeLayout(False)
        Panel_TRAIN_SU25A.ResumeLayout(False)
        Panel_TRAIN_SU25T.ResumeLayout(False)
        Panel_TRAIN_KA50.ResumeLayout(False)
        Panel_TRAIN_UH1H.ResumeLayout(False)
        TAB_CONTROL_MAIN_ADV_UPDATER.ResumeLayout(False)
        PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.ResumeLayout(False)
        PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.PerformLayout()
        PANELTEXTBOX_USRSPEC_CUSTOMVERSION.ResumeLayout(False)
        PANELTEXTBOX_USRSPEC_CUSTOMVERSION.PerformLayout()
        PANELTEXTBOX_USRSPEC_CUSTOMBRANCH.ResumeLayout(False)
        PANELTEXTBOX_USRSPEC_CUSTOMBRANCH.PerformLayout()
        TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.ResumeLayout(False)
        PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.ResumeLayout(False)
        PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.PerformLayout()
        PANELTEXTBOX_ADVLAUNCH_SCRIPTS.ResumeLayout(False)
        PANELTEXTBOX_ADVLAUNCH_SCRIPTS.PerformLayout()
        PANELTEXTBOX_ADVLAUNCH_ARGS.ResumeLayout(False)
        PANELTEXTBOX_ADVLAUNCH_ARGS.PerformLayout()
        TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ResumeLayout(False)
        TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.PerformLayout()
        CType(Chart_PRESET_HARDWARE_PROFILE, ComponentModel.ISupportInitialize).EndInit()
        MetroSetTabControl_OPTIONS_EDITOR.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_HOME.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_RENDERING.ResumeLayout(False)
        PANELTEXTBOX_HEIGHT.ResumeLayout(False)
        PANELTEXTBOX_HEIGHT.PerformLayout()
        PANELTEXTBOX_WIDTH.ResumeLayout(False)
        PANELTEXTBOX_WIDTH.PerformLayout()
        PANELTEXTBOX_ASPECTRATIO.ResumeLayout(False)
        PANELTEXTBOX_ASPECTRATIO.PerformLayout()
        TAB_CONTROL_OPTIONS_SHADERS.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_TERRAIN.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_VR.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_VIEWS.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_DIFFICULTY.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_DIFFICULTY.PerformLayout()
        TAB_CONTROL_OPTIONS_SOUND.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_SOUND.PerformLayout()
        TAB_CONTROL_OPTIONS_PLUGINS.ResumeLayout(False)
        TAB_CONTROL_OPTIONS_PLUGINS.PerformLayout()
        TAB_CONTROL_MAIN_SERVER_SETTINGS.ResumeLayout(False)
        TAB_CONTROL_MAIN_SERVER_SETTINGS.PerformLayout()
        PANELTEXTBOX_SERVER_PORT.ResumeLayout(False)
        PANELTEXTBOX_SERVER_PORT.PerformLayout()
        PANELTEXTBOX_SERVER_PASSWORD.ResumeLayout(False)
        PANELTEXTBOX_SERVER_PASSWORD.PerformLayout()
        PANELTEXTBOX_SERVER_DESC.ResumeLayout(False)
        PANELTEXTBOX_SERVER_DESC.PerformLayout()
        PANELTEXTBOX_SERVER_NAME.ResumeLayout(False)
        PANELTEXTBOX_SERVER_NAME.PerformLayout()
        PANELTEXTBOX_MAXPLYRS.ResumeLayout(False)
        PANELTEXTBOX_MAXPLYRS.PerformLayout()
        PANELTEXTBOX_MAXPING.ResumeLayout(False)
        PANELTEXTBOX_MAXPING.PerformLayout()
        PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.ResumeLayout(False)
        PANELTEXTBOX_SERVER_CUSTWRITEFOLDER.PerformLayout()
        TAB_CONTROL_MAIN_APP_SETTINGS.ResumeLayout(False)
        TAB_CONTROL_MAIN_APP_SETTINGS.PerformLayout()
        ContextMenuStrip_THEMES.ResumeLayout(False)
        TAB_CONTROL_MAIN_ABOUT.ResumeLayout(False)
        CType(PictureBox_DULU_LOGO, ComponentModel.ISupportInitialize).EndInit()
        ContextMenuStrip_LOGS.ResumeLayout(False)
        MetroSetContextMenuStrip_SystemTray.ResumeLayout(False)
        ContextMenuStrip_MV_PROCESSES.ResumeLayout(False)
        ContextMenuStrip_UPDATER_PROCESSES.ResumeLayout(False)
        ContextMenuStrip_SIM_PROCESSES.ResumeLayout(False)
        ContextMenuStrip_SERVER_PROCESSES.ResumeLayout(False)
        CType(ErrorProvider1, ComponentModel.ISupportInitialize).EndInit()
        CType(FileSystemWatcher1, ComponentModel.ISupportInitialize).EndInit()
        ContextMenuStrip_BUILDS.ResumeLayout(False)
        ContextMenuStrip_PRESETS.ResumeLayout(False)
        ContextMenuStrip_LOCALSOURCE.ResumeLayout(False)
        ContextMenuStrip_MODULE_FILTER.ResumeLayout(False)
        CType(PictureBox_LOGO, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()

    End Sub

End Class
