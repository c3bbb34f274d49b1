Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents CheckBox_OCULUS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents PRESET_01_NAME_CLR As Button
    Friend WithEvents PRESET_01_NAME As Button
    Friend WithEvents PRESET_04_NAME_CLR As Button
    Friend WithEvents PRESET_04_NAME As Button
    Friend WithEvents PRESET_03_NAME_CLR As Button
    Friend WithEvents PRESET_03_NAME As Button
    Friend WithEvents PRESET_02_NAME_CLR As Button
    Friend WithEvents PRESET_02_NAME As Button
    Friend WithEvents Button_SHOP_AH64D As Button
    Friend WithEvents Button_MANUAL_AH64D As Button
    Friend WithEvents Button_UNINSTALL_AH64D As Button
    Friend WithEvents Button_INSTALL_AH64D As Button
    Friend WithEvents Button_SHOP_UH1H As Button
    Friend WithEvents Button_MANUAL_UH1H As Button
    Friend WithEvents Button_UNINSTALL_UH1H As Button
    Friend WithEvents Button_INSTALL_UH1H As Button
    Friend WithEvents Button_SHOP_SA342 As Button
    Friend WithEvents Button_MANUAL_SA342 As Button
    Friend WithEvents Button_UNINSTALL_SA342 As Button
    Friend WithEvents Button_INSTALL_SA342 As Button
    Friend WithEvents Button_SHOP_MI8MTV2 As Button
    Friend WithEvents Button_MANUAL_MI8MTV2 As Button
    Friend WithEvents Button_UNINSTALL_MI8MTV2 As Button
    Friend WithEvents Button_INSTALL_MI8MTV2 As Button
    Friend WithEvents Button_SHOP_MI24P As Button
    Friend WithEvents Button_MANUAL_MI24P As Button
    Friend WithEvents Button_UNINSTALL_MI24P As Button
    Friend WithEvents Button_INSTALL_MI24P As Button
    Friend WithEvents Button_SHOP_KA50 As Button
    Friend WithEvents Button_MANUAL_KA50 As Button
    Friend WithEvents Button_UNINSTALL_KA50 As Button
    Friend WithEvents Button_INSTALL_KA50 As Button
    Friend WithEvents MetroSetSwitch_STARTUP As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetSwitch_RESTORE As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetSwitch_NOTIFICATIONS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetSwitch_CHECKAPPUPDATE As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetSwitch_USERMODS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetComboBox_RENDER_SIZE As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetComboBox_RENDER_MODE As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetSwitch_MIRRORSTREAMOPT As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetSwitch_UserP_CUSTOM As MetroSet_UI.Controls.MetroSetSwitch
End Class
