Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_CLEAR_CUS_05_1 As Button
    Friend WithEvents Button_BROWSE_CUS_05_1 As Button
    Friend WithEvents Button_CLEAR_CUS_04_1 As Button
    Friend WithEvents Button_BROWSE_CUS_04_1 As Button
    Friend WithEvents Button_CLEAR_CUS_03_1 As Button
    Friend WithEvents Button_BROWSE_CUS_03_1 As Button
    Friend WithEvents Button_CLEAR_CUS_02_1 As Button
    Friend WithEvents Button_BROWSE_CUS_02_1 As Button
    Friend WithEvents Button_CLEAR_CUS_01_1 As Button
    Friend WithEvents Button_BROWSE_CUS_01_1 As Button
    Friend WithEvents Button_CLEAR_OPENXR_TOOLKIT_1 As Button
    Friend WithEvents Button_BROWSE_OPENXR_TOOLKIT_1 As Button
    Friend WithEvents Button_CLEAR_OPENXR_1 As Button
    Friend WithEvents Button_BROWSE_OPENXR_1 As Button
    Friend WithEvents Button_CLEAR_STEAM_1 As Button
    Friend WithEvents Button_BROWSE_STEAMVR_1 As Button
    Friend WithEvents Button_CLEAR_OCULUS_1 As Button
    Friend WithEvents Button_BROWSE_OCULUSVR_1 As Button
    Friend WithEvents Button_CLEAR_SRS_1 As Button
    Friend WithEvents Button_BROWSE_SRS_1 As Button
    Friend WithEvents Button_CLEAR_TACVIEW_1 As Button
    Friend WithEvents Button_BROWSE_TACVIEW_1 As Button
    Friend WithEvents Button_CLEAR_TRACKIR_1 As Button
    Friend WithEvents Button_BROWSE_TRACKIR_1 As Button
    Friend WithEvents Button_CLEAR_TEAMSPEAK_1 As Button
    Friend WithEvents Button_BROWSE_TEAMSPEAK_1 As Button
    Friend WithEvents Button_RENAME_CUS_05_1 As Button
    Friend WithEvents Button_RENAME_CUS_04_1 As Button
    Friend WithEvents Button_RENAME_CUS_03_1 As Button
    Friend WithEvents Button_RENAME_CUS_02_1 As Button
    Friend WithEvents Button_RENAME_CUS_01_1 As Button
    Friend WithEvents Button_CPN_F18C_RPL2 As Button
    Friend WithEvents Button_CPN_F18C_RDF As Button
    Friend WithEvents Button_CPN_JF17_MAD As Button
    Friend WithEvents Button_CPN_SU27_TUA As Button
    Friend WithEvents Button_CPN_KA50_TRC As Button
    Friend WithEvents Button_CPN_A10C_TEW As Button
    Friend WithEvents Button_CPN_F15C_RF162 As Button
    Friend WithEvents Button_CPN_A10C_RF162 As Button
    Friend WithEvents Button_CPN_A10C_BFT As Button
    Friend WithEvents Button_CPN_P51D_HS As Button
    Friend WithEvents Button_CPN_DUAL_TMR As Button
    Friend WithEvents Button_CPN_A10C_OPF As Button
End Class
