Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MetroSetCheckBox_SINAI As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_INSTALL_SINAI As Button
    Friend WithEvents Button_UNINSTALL_SINAI As Button
    Friend WithEvents Button_MANUAL_SINAI As Button
    Friend WithEvents Button_SHOP_SINAI As Button
    Friend WithEvents Button_STEAM_SINAI As Button
    Friend WithEvents Button_SINAI As Button
    Friend WithEvents Panel_CPN_F18C_FS As Panel
    Friend WithEvents Button_INSTALL_CPN_F18C_FS As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_FS As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_FS As Button
    Friend WithEvents Button_SHOP_CPN_F18C_FS As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_FS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_STEAM_CPN_F18C_FS As Button
    Friend WithEvents Button_CPN_F18C_FS As Button
    Friend WithEvents MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_HEADER_LABEL As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_HOME_MINI As Button
    Friend WithEvents Button_AUTOEXEC_BACKUP As Button
    Friend WithEvents Button_AUTOEXEC_SAVE As Button
    Friend WithEvents SYSTRAY_DedicatedServerGUIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_MiniUIFullUIToggleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_UPDATER_NONE_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem As ToolStripMenuItem
End Class
