Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_SHOP_MIG15 As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_MIG15 As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_MIG15 As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_MIG15 As System.Windows.Forms.Button
    Friend WithEvents Button_SHOP_M2KC As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_M2KC As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_M2KC As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_M2KC As System.Windows.Forms.Button
    Friend WithEvents Button_SHOP_MF1 As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_MF1 As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_MF1 As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_MF1 As System.Windows.Forms.Button
    Friend WithEvents Button_SHOP_L39 As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_L39 As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_L39 As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_L39 As System.Windows.Forms.Button
    Friend WithEvents Button_SHOP_JF17 As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_JF17 As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_JF17 As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_JF17 As System.Windows.Forms.Button
    Friend WithEvents MetroSetCheckBox_FC3 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_FC3 As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_FC3 As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_FC3 As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_FC3 As System.Windows.Forms.Button
    Friend WithEvents MetroSetCheckBox_MIG15 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_M2KC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_MF1 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_L39 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_JF17 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_F86F As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_F86F As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_F86F As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_F86F As System.Windows.Forms.Button
    Friend WithEvents Button_SHOP_F5E As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_F5E As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_F5E As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_F5E As System.Windows.Forms.Button
    Friend WithEvents Button_SHOP_F16CM As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_F16CM As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_F16CM As System.Windows.Forms.Button
    Friend WithEvents Button_INSTALL_F16CM As System.Windows.Forms.Button
    Friend WithEvents Button_SHOP_F15C As System.Windows.Forms.Button

End Class
