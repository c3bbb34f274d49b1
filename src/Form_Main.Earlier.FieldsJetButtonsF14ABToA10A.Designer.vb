Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_MANUAL_F15C As Button
    Friend WithEvents Button_UNINSTALL_F15C As Button
    Friend WithEvents Button_INSTALL_F15C As Button
    Friend WithEvents Button_SHOP_F14AB As Button
    Friend WithEvents Button_MANUAL_F14AB As Button
    Friend WithEvents Button_UNINSTALL_F14AB As Button
    Friend WithEvents Button_INSTALL_F14AB As Button
    Friend WithEvents MetroSetCheckBox_FA18C As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_FA18C As Button
    Friend WithEvents Button_MANUAL_FA18C As Button
    Friend WithEvents Button_UNINSTALL_FA18C As Button
    Friend WithEvents Button_INSTALL_FA18C As Button
    Friend WithEvents MetroSetCheckBox_F86F As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_F5E As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_F16CM As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_F15C As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_F14AB As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_C101CCEB As Button
    Friend WithEvents Button_MANUAL_C101CCEB As Button
    Friend WithEvents Button_UNINSTALL_C101CCEB As Button
    Friend WithEvents Button_INSTALL_C101CCEB As Button
    Friend WithEvents Button_SHOP_AV8BNA As Button
    Friend WithEvents Button_MANUAL_AV8BNA As Button
    Friend WithEvents Button_UNINSTALL_AV8BNA As Button
    Friend WithEvents Button_INSTALL_AV8BNA As Button
    Friend WithEvents Button_SHOP_AJS37 As Button
    Friend WithEvents Button_MANUAL_AJS37 As Button
    Friend WithEvents Button_UNINSTALL_AJS37 As Button
    Friend WithEvents Button_INSTALL_AJS37 As Button
    Friend WithEvents Button_SHOP_A10Cv2 As Button
    Friend WithEvents Button_MANUAL_A10Cv2 As Button
    Friend WithEvents Button_UNINSTALL_A10Cv2 As Button
    Friend WithEvents Button_INSTALL_A10Cv2 As Button
    Friend WithEvents Button_SHOP_A10C As Button
    Friend WithEvents Button_MANUAL_A10C As Button
    Friend WithEvents Button_UNINSTALL_A10C As Button
    Friend WithEvents Button_INSTALL_A10C As Button
    Friend WithEvents MetroSetCheckBox_A10A As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_A10A As Button
    Friend WithEvents Button_MANUAL_A10A As Button
    Friend WithEvents Button_UNINSTALL_A10A As Button
    Friend WithEvents Button_INSTALL_A10A As Button
    Friend WithEvents MetroSetCheckBox_C101CCEB As MetroSet_UI.Controls.MetroSetCheckBox
End Class
