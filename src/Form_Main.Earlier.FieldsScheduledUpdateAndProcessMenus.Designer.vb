Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Timer_SCHEDULED_UPDATE_ALL As Timer
    Friend WithEvents Button_UPDATE_ALL As Button
    Friend WithEvents Button_ED_CDN As Button
    Friend WithEvents MetroSetComboBox_LAUNCH_MODE As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents Button_ED_INSTALLERS As Button
    Friend WithEvents CheckBox_MT_MODE_ENABLE As CheckBox
    Friend WithEvents ContextMenuStrip_SIM_PROCESSES As ContextMenuStrip
    Friend WithEvents ContextMenuStrip_UPDATER_PROCESSES As ContextMenuStrip
    Friend WithEvents ContextMenuStrip_MV_PROCESSES As ContextMenuStrip
    Friend WithEvents PROCESSES_MDL_SEPERATOR As ToolStripSeparator
    Friend WithEvents PROCESSES_UPD_SEPARATOR As ToolStripSeparator
    Friend WithEvents PROCESSES_SIM_SEPARATOR As ToolStripSeparator
    Friend WithEvents Button_STEAM_NORMANDY2 As Button
    Friend WithEvents MetroSetDivider_MENU_003 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents Button_HOME_DEDSERV_GUI As Button
    Friend WithEvents Label_ELAPSED_MV As Label
    Friend WithEvents Label_ELAPSED_UPD As Label
    Friend WithEvents MetroSetSwitch_TAB_STYLE As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_TAB_STYLE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Panel_TRN_SINAI As Panel
End Class
