Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_SHOP_CPN_MI8_TBC As Button
    Friend WithEvents Button_MANUAL_CPN_MI8_TBC As Button
    Friend WithEvents Button_UNINSTALL_CPN_MI8_TBC As Button
    Friend WithEvents Button_INSTALL_CPN_MI8_TBC As Button
    Friend WithEvents MetroSetCheckBox_CPN_M2KC_RF162 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_M2KC_RF162 As Button
    Friend WithEvents Button_MANUAL_CPN_M2KC_RF162 As Button
    Friend WithEvents Button_UNINSTALL_CPN_M2KC_RF162 As Button
    Friend WithEvents Button_INSTALL_CPN_M2KC_RF162 As Button
    Friend WithEvents MetroSetCheckBox_CPN_L39Z_KUR As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_L39Z_KUR As Button
    Friend WithEvents Button_MANUAL_CPN_L39Z_KUR As Button
    Friend WithEvents Button_UNINSTALL_CPN_L39Z_KUR As Button
    Friend WithEvents Button_INSTALL_CPN_L39Z_KUR As Button
    Friend WithEvents MetroSetCheckBox_CPN_F15C_ABM As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F15C_ABM As Button
    Friend WithEvents Button_MANUAL_CPN_F15C_ABM As Button
    Friend WithEvents Button_UNINSTALL_CPN_F15C_ABM As Button
    Friend WithEvents Button_INSTALL_CPN_F15C_ABM As Button
    Friend WithEvents MetroSetCheckBox_CPN_AJ37_RF162 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_AJ37_RF162 As Button
    Friend WithEvents Button_MANUAL_CPN_AJ37_RF162 As Button
    Friend WithEvents Button_UNINSTALL_CPN_AJ37_RF162 As Button
    Friend WithEvents Button_INSTALL_CPN_AJ37_RF162 As Button
    Friend WithEvents MetroSetCheckBox_CPN_P51D_CHRN As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_P51D_CHRN As Button
    Friend WithEvents Button_MANUAL_CPN_P51D_CHRN As Button
    Friend WithEvents Button_UNINSTALL_CPN_P51D_CHRN As Button
    Friend WithEvents Button_INSTALL_CPN_P51D_CHRN As Button
    Friend WithEvents MetroSetCheckBox_CPN_F15C_TGW As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F15C_TGW As Button
    Friend WithEvents Button_MANUAL_CPN_F15C_TGW As Button
    Friend WithEvents Button_UNINSTALL_CPN_F15C_TGW As Button
    Friend WithEvents Button_INSTALL_CPN_F15C_TGW As Button
    Friend WithEvents MetroSetCheckBox_CPN_MI8_TC1 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_MI8_TC1 As Button
    Friend WithEvents Button_MANUAL_CPN_MI8_TC1 As Button
    Friend WithEvents Button_UNINSTALL_CPN_MI8_TC1 As Button

End Class
