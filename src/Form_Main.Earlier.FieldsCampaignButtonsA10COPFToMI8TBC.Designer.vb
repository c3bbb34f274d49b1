Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_UNINSTALL_CPN_A10C_AFT As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_AFT As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_OPF As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_OPF As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_OPF As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_OPF As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_OPF As Button
    Friend WithEvents MetroSetCheckBox_CPN_SPIT_OEP As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_SPIT_OEP As Button
    Friend WithEvents Button_MANUAL_CPN_SPIT_OEP As Button
    Friend WithEvents Button_UNINSTALL_CPN_SPIT_OEP As Button
    Friend WithEvents Button_INSTALL_CPN_SPIT_OEP As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_TTQ As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_TTQ As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_TTQ As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_TTQ As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_TTQ As Button
    Friend WithEvents MetroSetCheckBox_CPN_MI8_TOF As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_MI8_TOF As Button
    Friend WithEvents Button_MANUAL_CPN_MI8_TOF As Button
    Friend WithEvents Button_UNINSTALL_CPN_MI8_TOF As Button
    Friend WithEvents Button_INSTALL_CPN_MI8_TOF As Button
    Friend WithEvents MetroSetCheckBox_CPN_UH1H_ARG As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_UH1H_ARG As Button
    Friend WithEvents Button_MANUAL_CPN_UH1H_ARG As Button
    Friend WithEvents Button_UNINSTALL_CPN_UH1H_ARG As Button
    Friend WithEvents Button_INSTALL_CPN_UH1H_ARG As Button
    Friend WithEvents MetroSetCheckBox_CPN_F5E_AAM As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F5E_AAM As Button
    Friend WithEvents Button_MANUAL_CPN_F5E_AAM As Button
    Friend WithEvents Button_UNINSTALL_CPN_F5E_AAM As Button
    Friend WithEvents Button_INSTALL_CPN_F5E_AAM As Button
    Friend WithEvents MetroSetCheckBox_CPN_A10C_SSC As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_A10C_SSC As Button
    Friend WithEvents Button_MANUAL_CPN_A10C_SSC As Button
    Friend WithEvents Button_UNINSTALL_CPN_A10C_SSC As Button
    Friend WithEvents Button_INSTALL_CPN_A10C_SSC As Button
    Friend WithEvents MetroSetCheckBox_CPN_MI8_TBC As MetroSet_UI.Controls.MetroSetCheckBox
End Class
