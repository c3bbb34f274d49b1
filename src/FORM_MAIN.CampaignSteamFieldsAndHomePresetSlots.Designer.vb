Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F15C_RF162_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TEW_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_TR_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_SU27_TUA_BUTTON_STEAM As Button
    Friend WithEvents ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX As TextBox
    Friend WithEvents ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents HOME_OPENXR_TOOLKIT_LAUNCH As Button
    Friend WithEvents HOME_PRESET_01 As Button
    Friend WithEvents HOME_PRESET_VR As Button
    Friend WithEvents HOME_PRESET_DEF As Button
    Friend WithEvents HOME_PRESET_04 As Button
    Friend WithEvents HOME_PRESET_03 As Button
    Friend WithEvents HOME_PRESET_02 As Button
    Friend WithEvents HOME_SLOT6_BUTTON As Button
    Friend WithEvents HOME_SLOT5_BUTTON As Button
    Friend WithEvents HOME_SLOT1_BUTTON As Button
    Friend WithEvents HOME_SLOT2_BUTTON As Button
    Friend WithEvents HOME_SLOT3_BUTTON As Button
    Friend WithEvents HOME_SLOT4_BUTTON As Button
    Friend WithEvents HOME_PROCESS_DCS_BUTTON As Button
    Friend WithEvents HOME_PROCESS_MDL_BUTTON As Button
    Friend WithEvents HOME_PROCESS_UPD_BUTTON As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS As Button
End Class
