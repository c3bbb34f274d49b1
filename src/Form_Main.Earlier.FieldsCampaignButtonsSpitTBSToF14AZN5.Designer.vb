Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_MANUAL_CPN_CARM_FLG As Button
    Friend WithEvents Button_UNINSTALL_CPN_CARM_FLG As Button
    Friend WithEvents Button_INSTALL_CPN_CARM_FLG As Button
    Friend WithEvents MetroSetCheckBox_CPN_SPIT_TBS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_SPIT_TBS As Button
    Friend WithEvents Button_MANUAL_CPN_SPIT_TBS As Button
    Friend WithEvents Button_UNINSTALL_CPN_SPIT_TBS As Button
    Friend WithEvents Button_INSTALL_CPN_SPIT_TBS As Button
    Friend WithEvents MetroSetCheckBox_CPN_DUAL_MOH As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_DUAL_MOH As Button
    Friend WithEvents Button_MANUAL_CPN_DUAL_MOH As Button
    Friend WithEvents Button_UNINSTALL_CPN_DUAL_MOH As Button
    Friend WithEvents Button_INSTALL_CPN_DUAL_MOH As Button
    Friend WithEvents MetroSetCheckBox_CPN_F16C_RF211 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F16C_RF211 As Button
    Friend WithEvents Button_MANUAL_CPN_F16C_RF211 As Button
    Friend WithEvents Button_UNINSTALL_CPN_F16C_RF211 As Button
    Friend WithEvents Button_INSTALL_CPN_F16C_RF211 As Button
    Friend WithEvents MetroSetCheckBox_CPN_F5E_BSR As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F5E_BSR As Button
    Friend WithEvents Button_MANUAL_CPN_F5E_BSR As Button
    Friend WithEvents Button_UNINSTALL_CPN_F5E_BSR As Button
    Friend WithEvents Button_INSTALL_CPN_F5E_BSR As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_OPC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_OPC As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_OPC As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_OPC As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_OPC As Button
    Friend WithEvents MetroSetCheckBox_CPN_AV8B_SWC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_AV8B_SWC As Button
    Friend WithEvents Button_MANUAL_CPN_AV8B_SWC As Button
    Friend WithEvents Button_UNINSTALL_CPN_AV8B_SWC As Button
    Friend WithEvents Button_INSTALL_CPN_AV8B_SWC As Button
    Friend WithEvents MetroSetCheckBox_CPN_F14A_ZN5 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F14A_ZN5 As Button
    Friend WithEvents Button_MANUAL_CPN_F14A_ZN5 As Button
    Friend WithEvents Button_UNINSTALL_CPN_F14A_ZN5 As Button
    Friend WithEvents Button_INSTALL_CPN_F14A_ZN5 As Button
End Class
