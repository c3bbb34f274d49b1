Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_UNINSTALL_CPN_AV8B_OHF As Button
    Friend WithEvents Button_INSTALL_CPN_AV8B_OHF As Button
    Friend WithEvents MetroSetCheckBox_CPN_DUAL_MAD As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_DUAL_MAD As Button
    Friend WithEvents Button_MANUAL_CPN_DUAL_MAD As Button
    Friend WithEvents Button_UNINSTALL_CPN_DUAL_MAD As Button
    Friend WithEvents Button_INSTALL_CPN_DUAL_MAD As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_OCN As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_OCN As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_OCN As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_OCN As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_OCN As Button
    Friend WithEvents MetroSetCheckBox_CPN_UH1H_PLC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_UH1H_PLC As Button
    Friend WithEvents Button_MANUAL_CPN_UH1H_PLC As Button
    Friend WithEvents Button_UNINSTALL_CPN_UH1H_PLC As Button
    Friend WithEvents Button_INSTALL_CPN_UH1H_PLC As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_IF1 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_IF1 As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_IF1 As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_IF1 As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_IF1 As Button
    Friend WithEvents MetroSetCheckBox_CPN_MIG21_BOK As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_MIG21_BOK As Button
    Friend WithEvents Button_MANUAL_CPN_MIG21_BOK As Button
    Friend WithEvents Button_UNINSTALL_CPN_MIG21_BOK As Button
    Friend WithEvents Button_INSTALL_CPN_MIG21_BOK As Button
    Friend WithEvents MetroSetCheckBox_CPN_MIG21_CPC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_MIG21_CPC As Button
    Friend WithEvents Button_MANUAL_CPN_MIG21_CPC As Button
    Friend WithEvents Button_UNINSTALL_CPN_MIG21_CPC As Button
    Friend WithEvents Button_INSTALL_CPN_MIG21_CPC As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_RPL As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_RPL As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_RPL As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_RPL As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_RPL As Button
    Friend WithEvents MetroSetCheckBox_CPN_F14A_FTB As MetroSet_UI.Controls.MetroSetCheckBox
End Class
