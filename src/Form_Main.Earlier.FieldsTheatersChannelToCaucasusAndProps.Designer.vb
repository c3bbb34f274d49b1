Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_UNINSTALL_THECHANNEL As Button
    Friend WithEvents Button_INSTALL_THECHANNEL As Button
    Friend WithEvents Button_SHOP_PERSIANGULF As Button
    Friend WithEvents Button_MANUAL_PERSIANGULF As Button
    Friend WithEvents Button_UNINSTALL_PERSIANGULF As Button
    Friend WithEvents Button_INSTALL_PERSIANGULF As Button
    Friend WithEvents Button_SHOP_NORMANDY As Button
    Friend WithEvents Button_MANUAL_NORMANDY As Button
    Friend WithEvents Button_UNINSTALL_NORMANDY As Button
    Friend WithEvents Button_INSTALL_NORMANDY As Button
    Friend WithEvents Button_SHOP_NTTR As Button
    Friend WithEvents Button_MANUAL_NTTR As Button
    Friend WithEvents Button_UNINSTALL_NTTR As Button
    Friend WithEvents Button_INSTALL_NTTR As Button
    Friend WithEvents MetroSetCheckBox_CAUCASUS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CAUCASUS As Button
    Friend WithEvents Button_MANUAL_CAUCASUS As Button
    Friend WithEvents Button_UNINSTALL_CAUCASUS As Button
    Friend WithEvents Button_INSTALL_CAUCASUS As Button
    Friend WithEvents MetroSetCheckBox_SYRIA As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_THECHANNEL As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_PERSIANGULF As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_NORMANDY As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_NTTR As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_UH60L As Button
    Friend WithEvents Button_MANUAL_UH60L As Button
    Friend WithEvents Button_SHOP_T45C As Button
    Friend WithEvents Button_MANUAL_T45C As Button
    Friend WithEvents Button_SHOP_MB339A_FREE As Button
    Friend WithEvents Button_MANUAL_MB339A_FREE As Button
    Friend WithEvents Button_SHOP_A4EC As Button
    Friend WithEvents MetroSetLabel_DCMODS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_HOME_DISCONTINUED As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_SHOP_MOSQUITO As Button
    Friend WithEvents Button_MANUAL_MOSQUITO As Button
    Friend WithEvents Button_UNINSTALL_MOSQUITO As Button
    Friend WithEvents Button_INSTALL_MOSQUITO As Button
    Friend WithEvents Button_SHOP_I16 As Button
    Friend WithEvents Button_MANUAL_I16 As Button
    Friend WithEvents Button_UNINSTALL_I16 As Button
    Friend WithEvents Button_INSTALL_I16 As Button
    Friend WithEvents Button_SHOP_FW190D9 As Button
End Class
