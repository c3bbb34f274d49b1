Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_EDPACK_BUTTON As Button
    Friend WithEvents MODULE_INFO_BOXART As PictureBox
    Friend WithEvents MODULE_INFO_PANEL_OPERATORS As Label
    Friend WithEvents MODULE_INFO_PANEL_DIVIDER_001 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents MODULES_PANEL_HELICOPTERS_OH58D As Panel
    Friend WithEvents MODULES_ROTARYWING_OH58D_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_OH58D_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_OH58D_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ROTARYWING_OH58D_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_ROTARYWING_OH58D_BUTTON_STEAM As Button
    Friend WithEvents MODULES_ROTARYWING_OH58D_BUTTON_MAIN As Button
    Friend WithEvents SYSTEM_TRAY_SELECTED_BUILD_VERSION As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_SELECTED_PRESET As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_SELECTED_PRESET_INFO As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_03 As ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_SELECT_BUILD As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_SELECT_PRESET As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_04 As ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_LAUNCH_SIM As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_LAUNCH_SIM_VR_ON As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_LAUNCH_SIM_VR_OFF As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_PRESET_EDITOR As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_MULTITHREAD_MODE As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_05 As ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_DEDICATED_SERVER_MODE As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_DEDICATED_SERVER_GUI As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_DEDICATED_SERVER_SETTINGS As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_USR_PROFILE As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_SRV_PROCESSES As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_MODELVIEWER As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_06 As ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_UPDATER_UPDATE As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_UPDATER_REPAIR As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_UPDATER_CLEAN As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_UPDATER_UPDATEALL As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_UPDATER_SETTINGS As ToolStripMenuItem

End Class
