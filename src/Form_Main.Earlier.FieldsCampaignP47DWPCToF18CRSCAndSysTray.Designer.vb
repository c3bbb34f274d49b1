Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_SHOP_CPN_F14A_FTB As Button
    Friend WithEvents Button_MANUAL_CPN_F14A_FTB As Button
    Friend WithEvents Button_UNINSTALL_CPN_F14A_FTB As Button
    Friend WithEvents Button_INSTALL_CPN_F14A_FTB As Button
    Friend WithEvents MetroSetCheckBox_CPN_P47D_WPC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_P47D_WPC As Button
    Friend WithEvents Button_MANUAL_CPN_P47D_WPC As Button
    Friend WithEvents Button_UNINSTALL_CPN_P47D_WPC As Button
    Friend WithEvents Button_INSTALL_CPN_P47D_WPC As Button
    Friend WithEvents MetroSetCheckBox_CPN_KA50_TPC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_KA50_TPC As Button
    Friend WithEvents Button_MANUAL_CPN_KA50_TPC As Button
    Friend WithEvents Button_UNINSTALL_CPN_KA50_TPC As Button
    Friend WithEvents Button_INSTALL_CPN_KA50_TPC As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_OPFR As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_OPFR As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_OPFR As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_OPFR As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_OPFR As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_RSC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_RSC As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_RSC As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_RSC As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_RSC As Button
    Friend WithEvents BackgroundWorker1 As ComponentModel.BackgroundWorker
    Friend WithEvents Label_APP_ELAPSED As Label
    Friend WithEvents Label_APP_STATUS As Label
    Friend WithEvents Timer_SCAN As Timer
    Friend WithEvents MetroSetSwitch_DEEPSCAN As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_APPSETTINGS_DEEPSCAN As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_SCAN_SIMBUILDS As Button
    Friend WithEvents Button_SCAN_PRESET As Button
    Friend WithEvents Button_MODULES_REFRESH As Button
    Friend WithEvents TextBox_PRESET_EDIT_A As TextBox
    Friend WithEvents MetroSetLabel_ABOUT_SOFTWARE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_ABOUT_GOAL As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_ABOUT_CREDITS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetContextMenuStrip_SystemTray As MetroSet_UI.Controls.MetroSetContextMenuStrip
    Friend WithEvents SYSTRAY_APPVERSIONToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_ToolStripSeparator_A As ToolStripSeparator
    Friend WithEvents SYSTRAY_SIMVERSIONToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SIMSTATUSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_ToolStripSeparator_B As ToolStripSeparator
    Friend WithEvents SYSTRAY_SELECTEDBUILDToolStripMenuItem As ToolStripMenuItem
End Class
