Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_STEAM_AV8B_OHF As Button
    Friend WithEvents Button_STEAM_DUAL_MAD As Button
    Friend WithEvents Button_STEAM_FA18_OCN As Button
    Friend WithEvents Button_STEAM_UH1H_PL As Button
    Friend WithEvents Button_STEAM_A10C_IF1 As Button
    Friend WithEvents Button_STEAM_MIG21_BOK As Button
    Friend WithEvents Button_STEAM_MIGG21_CP As Button
    Friend WithEvents Button_STEAM_FA18_OPL As Button
    Friend WithEvents Button_STEAM_F14_FTB As Button
    Friend WithEvents Button_STEAM_P47_TWP As Button
    Friend WithEvents Button_STEAM_KA50_TPC As Button
    Friend WithEvents Button_STEAM_A10C_OPL As Button
    Friend WithEvents Button_STEAM_FA18_RSC As Button
    Friend WithEvents Button_STEAM_F16_RF211 As Button
    Friend WithEvents Button_STEAM_F5E_BSR As Button
    Friend WithEvents Button_STEAM_FA18_OPON As Button
    Friend WithEvents Button_STEAM_AV8B_SWC As Button
    Friend WithEvents Button_STEAM_F14_ZN5 As Button
    Friend WithEvents Button_STEAM_FW190_HOR As Button
    Friend WithEvents Button_STEAM_FA18_RONE As Button
    Friend WithEvents Button_STEAM_MI8_TC1 As Button
    Friend WithEvents Button_STEAM_FA18_SH2 As Button
    Friend WithEvents Button_STEAM_F86_HOY As Button
    Friend WithEvents Button_STEAM_UH1H_WAP As Button
    Friend WithEvents Button_STEAM_BF109_JAG As Button
    Friend WithEvents Button_STEAM_FA18_AGB As Button
    Friend WithEvents Button_STEAM_A10C_TEWv3 As Button
    Friend WithEvents Button_STEAM_P51D_BNB As Button
    Friend WithEvents Button_STEAM_CARM_FLG As Button
    Friend WithEvents Button_STEAM_SPIT_TBS As Button
    Friend WithEvents Button_STEAM_DUAL_MOTH As Button
    Friend WithEvents Button_STEAM_M2K_RF162 As Button
    Friend WithEvents Button_STEAM_L39_KUR As Button
    Friend WithEvents Button_STEAM_F15C_AGB As Button
    Friend WithEvents Button_STEAM_AJS37_RF162 As Button
    Friend WithEvents Button_STEAM_P51D_CHRN As Button
    Friend WithEvents Button_STEAM_F15C_TGW As Button
    Friend WithEvents Button_STEAM_SPIT_OEP As Button
End Class
