Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MetroSetCheckBox_CPN_A10C_TEW As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_TEW As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_TEW As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_TEW As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_TEW As Button
    Friend WithEvents MetroSetCheckBox_CPN_F15C_RF162 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F15C_RF162 As Button
    Friend WithEvents Button_MANUAL_CPN_F15C_RF162 As Button
    Friend WithEvents Button_UNINSTALL_CPN_F15C_RF162 As Button
    Friend WithEvents Button_INSTALL_CPN_F15C_RF162 As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_RF162 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_RF162 As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_RF162 As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_RF162 As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_RF162 As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_BFT As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_BFT As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_BFT As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_BFT As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_BFT As Button
    Friend WithEvents MetroSetCheckBox_CPN_P51D_HS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_P51D_HS As Button
    Friend WithEvents Button_MANUAL_CPN_P51D_HS As Button
    Friend WithEvents Button_UNINSTALL_CPN_P51D_HS As Button
    Friend WithEvents Button_INSTALL_CPN_P51D_HS As Button
    Friend WithEvents MetroSetCheckBox_CPN_DUAL_TMR As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_DUAL_TMR As Button
    Friend WithEvents Button_MANUAL_CPN_DUAL_TMR As Button
    Friend WithEvents Button_UNINSTALL_CPN_DUAL_TMR As Button
    Friend WithEvents Button_INSTALL_CPN_DUAL_TMR As Button
    Friend WithEvents MetroSetCheckBox_CPN_F5E_ABM As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F5E_ABM As Button
    Friend WithEvents Button_MANUAL_CPN_F5E_ABM As Button
    Friend WithEvents Button_UNINSTALL_CPN_F5E_ABM As Button
    Friend WithEvents Button_INSTALL_CPN_F5E_ABM As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_AFT As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_AFT As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_AFT As Button
End Class
