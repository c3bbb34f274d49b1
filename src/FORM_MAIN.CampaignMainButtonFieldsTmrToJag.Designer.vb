Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN As Windows.Forms.Button

End Class
