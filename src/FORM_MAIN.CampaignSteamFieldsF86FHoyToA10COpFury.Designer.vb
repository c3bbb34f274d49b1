Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM As System.Windows.Forms.Button
End Class
