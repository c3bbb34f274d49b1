Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN As Button
    Friend WithEvents MODULES_PANEL_CAMPAIGN_KA50_MAD As Panel
    Friend WithEvents MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_MAD_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_MAD_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_KA50_MAD_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MAIN As Button
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MAIN_SYSTEM_TRAY_MENU As ContextMenuStrip
    Friend WithEvents SYSTEM_TRAY_APP_VERSION As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_SIM_STATUS As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_SELECTED_BUILD As ToolStripMenuItem
    Friend WithEvents OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_VIEWS_ENHANCED_SPOTTING_SYSTEM_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents HOME_HELP_BUTTON As Button
    Friend WithEvents USER_SETTINGS_MENU As ContextMenuStrip
    Friend WithEvents USER_SETTINGS_MANAGEMENT_TITLE As ToolStripMenuItem
    Friend WithEvents USER_SETTINGS_MANAGEMENT_001 As ToolStripSeparator
    Friend WithEvents USER_SETTINGS_MANAGEMENT_SAVE As ToolStripMenuItem
    Friend WithEvents USER_SETTINGS_MANAGEMENT_002 As ToolStripSeparator
    Friend WithEvents USER_SETTINGS_MANAGEMENT_EXPORT As ToolStripMenuItem
    Friend WithEvents USER_SETTINGS_MANAGEMENT_IMPORT As ToolStripMenuItem
    Friend WithEvents USER_SETTINGS_MANAGEMENT_003 As ToolStripSeparator
    Friend WithEvents USER_SETTINGS_MANAGEMENT_CLEAR As ToolStripMenuItem
End Class
