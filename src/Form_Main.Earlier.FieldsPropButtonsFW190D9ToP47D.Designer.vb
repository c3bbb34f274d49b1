Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_MANUAL_FW190D9 As Button
    Friend WithEvents Button_UNINSTALL_FW190D9 As Button
    Friend WithEvents Button_INSTALL_FW190D9 As Button
    Friend WithEvents Button_SHOP_FW190A8 As Button
    Friend WithEvents Button_MANUAL_FW190A8 As Button
    Friend WithEvents Button_UNINSTALL_FW190A8 As Button
    Friend WithEvents Button_INSTALL_FW190A8 As Button
    Friend WithEvents Button_SHOP_CE2 As Button
    Friend WithEvents Button_MANUAL_CE2 As Button
    Friend WithEvents Button_UNINSTALL_CE2 As Button
    Friend WithEvents Button_INSTALL_CE2 As Button
    Friend WithEvents MetroSetCheckBox_BF109K4 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_BF109K4 As Button
    Friend WithEvents Button_MANUAL_BF109K4 As Button
    Friend WithEvents Button_UNINSTALL_BF109K4 As Button
    Friend WithEvents Button_INSTALL_BF109K4 As Button
    Friend WithEvents MetroSetCheckBox_MOSQUITO As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_I16 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_FW190D9 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_FW190A8 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_CE2 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_YAK52 As Button
    Friend WithEvents Button_MANUAL_YAK52 As Button
    Friend WithEvents Button_UNINSTALL_YAK52 As Button
    Friend WithEvents Button_INSTALL_YAK52 As Button
    Friend WithEvents Button_SHOP_TF51D As Button
    Friend WithEvents Button_MANUAL_TF51D As Button
    Friend WithEvents Button_UNINSTALL_TF51D As Button
    Friend WithEvents Button_INSTALL_TF51D As Button
    Friend WithEvents Button_SHOP_SPITFIRE As Button
    Friend WithEvents Button_MANUAL_SPITFIRE As Button
    Friend WithEvents Button_UNINSTALL_SPITFIRE As Button
    Friend WithEvents Button_INSTALL_SPITFIRE As Button
    Friend WithEvents Button_SHOP_P51D As Button
    Friend WithEvents Button_MANUAL_P51D As Button
    Friend WithEvents Button_UNINSTALL_P51D As Button
    Friend WithEvents Button_INSTALL_P51D As Button
    Friend WithEvents MetroSetCheckBox_P47D As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_P47D As Button
    Friend WithEvents Button_MANUAL_P47D As Button
    Friend WithEvents Button_UNINSTALL_P47D As Button
    Friend WithEvents Button_INSTALL_P47D As Button
End Class
