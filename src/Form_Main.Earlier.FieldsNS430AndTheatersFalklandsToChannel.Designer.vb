Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_UNINSTALL_NS430_MI8MTV2 As Button
    Friend WithEvents Button_INSTALL_NS430_MI8MTV2 As Button
    Friend WithEvents Button_SHOP_NS430_C101EB As Button
    Friend WithEvents Button_MANUAL_NS430_C101EB As Button
    Friend WithEvents Button_UNINSTALL_NS430_C101EB As Button
    Friend WithEvents Button_INSTALL_NS430_C101EB As Button
    Friend WithEvents Button_SHOP_NS430_C101CC As Button
    Friend WithEvents Button_MANUAL_NS430_C101CC As Button
    Friend WithEvents Button_UNINSTALL_NS430_C101CC As Button
    Friend WithEvents Button_INSTALL_NS430_C101CC As Button
    Friend WithEvents Button_SHOP_NS430_L39 As Button
    Friend WithEvents Button_MANUAL_NS430_L39 As Button
    Friend WithEvents Button_UNINSTALL_NS430_L39 As Button
    Friend WithEvents Button_INSTALL_NS430_L39 As Button
    Friend WithEvents MetroSetCheckBox_NS430CORE As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_NS430CORE As Button
    Friend WithEvents Button_MANUAL_NS430CORE As Button
    Friend WithEvents Button_UNINSTALL_NS430CORE As Button
    Friend WithEvents Button_INSTALL_NS430CORE As Button
    Friend WithEvents MetroSetCheckBox_NS430_SA342 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_NS430_MI8MTV2 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_NS430_C101EB As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_NS430_C101CC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_NS430_L39 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_FALKLANDS As Button
    Friend WithEvents Button_MANUAL_FALKLANDS As Button
    Friend WithEvents Button_UNINSTALL_FALKLANDS As Button
    Friend WithEvents Button_INSTALL_FALKLANDS As Button
    Friend WithEvents MetroSetCheckBox_MARIANAISLANDS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_MARIANAISLANDS As Button
    Friend WithEvents Button_MANUAL_MARIANAISLANDS As Button
    Friend WithEvents Button_UNINSTALL_MARIANAISLANDS As Button
    Friend WithEvents Button_INSTALL_MARIANAISLANDS As Button
    Friend WithEvents MetroSetCheckBox_FALKLANDS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_SYRIA As Button
    Friend WithEvents Button_MANUAL_SYRIA As Button
    Friend WithEvents Button_UNINSTALL_SYRIA As Button
    Friend WithEvents Button_INSTALL_SYRIA As Button
    Friend WithEvents Button_SHOP_THECHANNEL As Button
    Friend WithEvents Button_MANUAL_THECHANNEL As Button
End Class
