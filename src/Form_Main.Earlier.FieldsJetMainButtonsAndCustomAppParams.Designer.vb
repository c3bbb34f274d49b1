Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_STEAM_CPN_F14A_SAA As Button
    Friend WithEvents MetroSetCheckBox_CPN_F14A_SAA As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F14A_SAA As Button
    Friend WithEvents Button_MANUAL_CPN_F14A_SAA As Button
    Friend WithEvents Button_UNINSTALL_CPN_F14A_SAA As Button
    Friend WithEvents Button_INSTALL_CPN_F14A_SAA As Button
    Friend WithEvents Button_STEAM_CPN_AH64D_MAD As Button
    Friend WithEvents MetroSetCheckBox_CPN_AH64D_MAD As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_AH64D_MAD As Button
    Friend WithEvents Button_MANUAL_CPN_AH64D_MAD As Button
    Friend WithEvents Button_UNINSTALL_CPN_AH64D_MAD As Button
    Friend WithEvents Button_INSTALL_CPN_AH64D_MAD As Button
    Friend WithEvents Button_CPN_AH64D_MAD As Button
    Friend WithEvents Button_CPN_F14A_SAA As Button
    Friend WithEvents MetroSetLabel_VR As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_RENDER_API As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_APPSETTINGS_VRAPI As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_AJS37 As Button
    Friend WithEvents Button_A10A As Button
    Friend WithEvents Button_A10C As Button
    Friend WithEvents Button_A10C_II As Button
    Friend WithEvents Button_AV8B As Button
    Friend WithEvents Button_C101CCEB As Button
    Friend WithEvents Button_F14AB As Button
    Friend WithEvents Button_F15C As Button
    Friend WithEvents Button_F15ES4 As Button
    Friend WithEvents Button_F16CM As Button
    Friend WithEvents Button_FA18C As Button
    Friend WithEvents Button_F5E3 As Button
    Friend WithEvents Button_F86F As Button
    Friend WithEvents Button_FC3 As Button
    Friend WithEvents Button_JF17 As Button
    Friend WithEvents Button_L39CZA As Button
    Friend WithEvents Button_MB339APAN As Button
    Friend WithEvents Button_MIRAGEF1 As Button
    Friend WithEvents Button_MIRAGE2000 As Button
    Friend WithEvents Button_MIG15 As Button
    Friend WithEvents Button_MIG19 As Button
    Friend WithEvents Button_MIG21 As Button
    Friend WithEvents Button_MIG29 As Button
    Friend WithEvents Button_SU25A As Button
    Friend WithEvents Button_SU25T As Button
    Friend WithEvents Button_SU27 As Button
    Friend WithEvents Button_SU33 As Button
    Friend WithEvents Button_THEME_APPLY As Button
    Friend WithEvents Button_UserP_CUST_BUTTON_CLR_FOLDER As Button
    Friend WithEvents Button_UserP_CUST_FOLDER_BUTTON As Button

    Friend WithEvents Button_CUS_05_PARAMS_1 As Button
    Friend WithEvents Button_CUS_04_PARAMS_1 As Button
    Friend WithEvents Button_CUS_03_PARAMS_1 As Button
    Friend WithEvents Button_CUS_02_PARAMS_1 As Button
    Friend WithEvents Button_CUS_01_PARAMS_1 As Button
End Class
