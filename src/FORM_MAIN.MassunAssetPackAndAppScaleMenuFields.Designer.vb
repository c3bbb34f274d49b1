Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN As Button
    Friend WithEvents MODULES_PANEL_ASSETPACK_MASSUN As Panel
    Friend WithEvents MODULES_ASSETPACK_MASSUN_LABEL_TITLE As Label
    Friend WithEvents MODULES_ASSETPACK_MASSUN_BUTTON_MAIN As Button
    Friend WithEvents MODULE_FILTER_DEV_MASSUN As ToolStripMenuItem
    Friend WithEvents OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_MISC_LAUNCH_OPTIONS_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_MISC_SRVSCRNSHOTS_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_SERVER_OPTIONS_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM As Label
    Friend WithEvents HOME_LOG_TEXTBOX_LARGE As TextBox
    Friend WithEvents USER_SETTINGS_MANAGEMENT_CONSOLE As ToolStripMenuItem
    Friend WithEvents USER_SETTINGS_MANAGEMENT_005 As ToolStripSeparator
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PROCESSES_MDL_EXTSRC As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_EXTSRC As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_EXTSRC As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_EXTSRC As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_LAUNCH_PARAMETERS As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE As ToolStripTextBox
    Friend WithEvents APP_SCALE_MENU As ContextMenuStrip
    Friend WithEvents APP_SCALE_MENU_100 As ToolStripMenuItem
    Friend WithEvents APP_SCALE_MENU_125 As ToolStripMenuItem
    Friend WithEvents APP_SCALE_MENU_150 As ToolStripMenuItem
    Friend WithEvents APP_SCALE_MENU_175 As ToolStripMenuItem
    Friend WithEvents APP_SCALE_MENU_200 As ToolStripMenuItem
    Friend WithEvents USER_SETTINGS_MANAGEMENT_SCALE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_DCS_INSTALL_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_CP_MODULES_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_TH_MODULES_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_TN_MODULES_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_AC_MODULES_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_MODULES_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_CORE_FILES_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_TERRAIN_CACHE_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_DCS_CAMP_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_DCS_TECH_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_DCS_ASST_LABEL As Label
    Friend WithEvents BUILD_MANAGEMENT_DCS_TRRN_LABEL As Label
End Class
