Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_JETS_F16C_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_F18C_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_F5E_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_F86F_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_JF17_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_L39_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_MB339_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_MIRAGEF1_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_MIRAGE2000_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_MIG19_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_MIG21_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_MIG29_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_SU25A_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_SU25T_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_SU27_BUTTON_MAIN As Button
    Friend WithEvents MODULES_JETS_SU33_BUTTON_MAIN As Button
    Friend WithEvents SETTINGS_THEME_APPLY As Button
    Friend WithEvents SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON As Button
    Friend WithEvents SETTINGS_UserP_CUST_FOLDER_BUTTON As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_TR_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN As Button

End Class
