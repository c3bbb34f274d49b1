Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_INSTALL_CPN_MI8_TC1 As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_SH2 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_SH2 As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_SH2 As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_SH2 As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_SH2 As Button
    Friend WithEvents MetroSetCheckBox_CPN_F86F_HOY As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F86F_HOY As Button
    Friend WithEvents Button_MANUAL_CPN_F86F_HOY As Button
    Friend WithEvents Button_UNINSTALL_CPN_F86F_HOY As Button
    Friend WithEvents Button_INSTALL_CPN_F86F_HOY As Button
    Friend WithEvents MetroSetCheckBox_CPN_UH1H_WAP As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_UH1H_WAP As Button
    Friend WithEvents Button_MANUAL_CPN_UH1H_WAP As Button
    Friend WithEvents Button_UNINSTALL_CPN_UH1H_WAP As Button
    Friend WithEvents Button_INSTALL_CPN_UH1H_WAP As Button
    Friend WithEvents MetroSetCheckBox_CPN_BF109_JAG As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_BF109_JAG As Button
    Friend WithEvents Button_MANUAL_CPN_BF109_JAG As Button
    Friend WithEvents Button_UNINSTALL_CPN_BF109_JAG As Button
    Friend WithEvents Button_INSTALL_CPN_BF109_JAG As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_ABM As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_ABM As Button
    Friend WithEvents Button_MANUAL_CPN_F18C_ABM As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_ABM As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_ABM As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_TEWv3 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_TEWv3 As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_TEWv3 As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_TEWv3 As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_TEWv3 As Button
    Friend WithEvents MetroSetCheckBox_CPN_P51D_BNB As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_P51D_BNB As Button
    Friend WithEvents Button_MANUAL_CPN_P51D_BNB As Button
    Friend WithEvents Button_UNINSTALL_CPN_P51D_BNB As Button
    Friend WithEvents Button_INSTALL_CPN_P51D_BNB As Button
    Friend WithEvents MetroSetCheckBox_CPN_CARM_FLG As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_CARM_FLG As Button
End Class
