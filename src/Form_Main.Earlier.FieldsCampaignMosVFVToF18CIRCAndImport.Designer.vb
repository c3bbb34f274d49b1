Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_UNINSTALL_CPN_MOS_VFV As Button
    Friend WithEvents MetroSetCheckBox_CPN_MOS_VFV As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_MANUAL_CPN_MOS_VFV As Button
    Friend WithEvents Button_SHOP_CPN_MOS_VFV As Button
    Friend WithEvents Button_CPN_MOS_VFV As Button
    Friend WithEvents Panel_CPN_AV8B_TKC As Panel
    Friend WithEvents Button_INSTALL_CPN_AV8B_TKC As Button
    Friend WithEvents Button_STEAM_CPN_AV8B_TKC As Button
    Friend WithEvents Button_UNINSTALL_CPN_AV8B_TKC As Button
    Friend WithEvents MetroSetCheckBox_CPN_AV8B_TKC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_MANUAL_CPN_AV8B_TKC As Button
    Friend WithEvents Button_SHOP_CPN_AV8B_TKC As Button
    Friend WithEvents Button_CPN_AV8B_TKC As Button
    Friend WithEvents Panel_CPN_F18_IRC As Panel
    Friend WithEvents Button_INSTALL_CPN_F18C_IRC As Button
    Friend WithEvents Button_STEAM_CPN_F18C_IRC As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_IRC As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_IRC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_MANUAL_CPN_F18C_IRC As Button
    Friend WithEvents Button_SHOP_CPN_F18C_IRC As Button
    Friend WithEvents Button_CPN_F18C_IRC As Button
    Friend WithEvents MetroSetSwitch_SCHEDULED_UPDATE_ALL As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_SCHED_UPDATE_ALL As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents DateTimePicker_SCHEDULED_UPDATE_ALL As DateTimePicker
    Friend WithEvents Button_PRESET_IMPORT_04 As Button
    Friend WithEvents Button_PRESET_IMPORT_03 As Button
    Friend WithEvents Button_PRESET_IMPORT_02 As Button
    Friend WithEvents Button_PRESET_IMPORT_01 As Button
    Friend WithEvents Button_PRESET_IMPORT_VR As Button
    Friend WithEvents Button_PRESET_IMPORT_DEF As Button
    Friend WithEvents MetroSetLabel_PRESETEDITOR_IMPORT As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_USER_CUSTOM As Button
    Friend WithEvents MetroSetSwitch_UNCHECK_AFTER_INSTALL As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_UNCHECK_AFTER_INSTALL As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MODULE_MENU As ToolStripMenuItem
End Class
