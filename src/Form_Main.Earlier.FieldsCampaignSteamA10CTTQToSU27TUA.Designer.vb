Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_STEAM_A10C_TTQ As Button
    Friend WithEvents Button_STEAM_MI8_TOF As Button
    Friend WithEvents Button_STEAM_UH1H_ARGO As Button
    Friend WithEvents Button_STEAM_F5E_AGA As Button
    Friend WithEvents Button_STEAM_A10C_SSC As Button
    Friend WithEvents Button_STEAM_MI8_TBC As Button
    Friend WithEvents Button_STEAM_F5E_AGB As Button
    Friend WithEvents Button_STEAM_A10C_AFT As Button
    Friend WithEvents Button_STEAM_A10C_OPF As Button
    Friend WithEvents Button_STEAM_DUAL_TMR As Button
    Friend WithEvents Button_STEAM_P51D_HSC As Button
    Friend WithEvents Button_STEAM_A10C_BFT As Button
    Friend WithEvents Button_STEAM_10AC_RF162 As Button
    Friend WithEvents Button_STEAM_F15C_RF162 As Button
    Friend WithEvents Button_STEAM_A10C_TEW As Button
    Friend WithEvents Button_STEAM_KA50_TRC As Button
    Friend WithEvents Button_STEAM_SU27_TUA As Button
    Friend WithEvents TextBox_LAUNCH_PARAMS As TextBox
    Friend WithEvents MetroSetSwitch_LAUNCH_PARAMS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_LAUNCH_PARAMS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_HOME_OPENXR_TOOLKIT As Button
    Friend WithEvents CheckBox_OPENXR_TOOLKIT As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_PRESET_01 As Button
    Friend WithEvents Button_PRESET_VR As Button
    Friend WithEvents Button_PRESET_DEF As Button
    Friend WithEvents Button_PRESET_04 As Button
    Friend WithEvents Button_PRESET_03 As Button
    Friend WithEvents Button_PRESET_02 As Button
    Friend WithEvents Button_SLOT6 As Button
    Friend WithEvents Button_SLOT5 As Button
    Friend WithEvents Button_SLOT1 As Button
    Friend WithEvents Button_SLOT2 As Button
    Friend WithEvents Button_SLOT3 As Button
    Friend WithEvents Button_SLOT4 As Button
    Friend WithEvents Button_PROCESS_DCS As Button
    Friend WithEvents Button_PROCESS_MDL As Button
    Friend WithEvents Button_PROCESS_UPD As Button
    Friend WithEvents MetroSetLabel_WARNING As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_REFERENCES As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_STEAM_CPN_F18C_RPL2 As Button
    Friend WithEvents MetroSetCheckBox_CPN_F18C_RPL2 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_F18C_RPL2 As Button
End Class
