Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Panel_CPN_MULTI_MAD As Panel
    Friend WithEvents Panel_CPN_AV8B_OHF As Panel
    Friend WithEvents Panel_CPN_A10C_OAS As Panel
    Friend WithEvents Panel_CPN_F14_OSW As Panel
    Friend WithEvents Panel_CPN_SPIT_BWBW As Panel
    Friend WithEvents Panel_CPN_JF17_MAD As Panel
    Friend WithEvents Panel_CPN_F18_RODF As Panel
    Friend WithEvents Panel_CPN_F18_ROTPL2 As Panel
    Friend WithEvents Panel_CPN_AH64_MAD As Panel
    Friend WithEvents Panel_CPN_F14_SAA As Panel
    Friend WithEvents Panel_CPN_P47D_TWP As Panel
    Friend WithEvents Panel_CPN_F14_FTB As Panel
End Class
