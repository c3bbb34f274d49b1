Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULE_FILTER_STATUS_RESET As ToolStripMenuItem
    Friend WithEvents SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MODULE_FILTER_SEPARATOR_05 As ToolStripSeparator
    Friend WithEvents MODULE_FILTER_CHECK_ALL As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_UNCHECK_ALL As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_HEADER As ToolStripMenuItem
    Friend WithEvents MASTER_UPDATE_ALL_TIMER As Timer
    Friend WithEvents HOME_MT_MODE_TOGGLE As CheckBox
    Friend WithEvents PROCESSES_SIM_MENU As ContextMenuStrip
    Friend WithEvents PROCESSES_UPD_MENU As ContextMenuStrip
    Friend WithEvents PROCESSES_MDL_MENU As ContextMenuStrip
    Friend WithEvents PROCESSES_MDL_SLOT1 As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT2 As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT3 As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT4 As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT5 As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT6 As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_HEADER As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SEPERATOR_01 As ToolStripSeparator
    Friend WithEvents PROCESSES_MDL_NONE As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_HEADER As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT1 As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT2 As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT3 As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT4 As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT5 As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT6 As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_NONE As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents PROCESSES_SIM_HEADER As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents PROCESSES_SIM_SLOT1 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT2 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT3 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT4 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT5 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT6 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_NONE As ToolStripMenuItem
    Friend WithEvents MODULES_THEATER_NORMANDY_BUTTON_STEAM_UPGRADE As Button
    Friend WithEvents HOME_LAUNCH_DED_SERVER_GUI As Button
    Friend WithEvents HOME_ELAPSED_MODELVIEWER_LABEL As Label
    Friend WithEvents HOME_ELAPSED_UPDATER_LABEL As Label
    Friend WithEvents SETTINGS_TAB_STYLE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
End Class
