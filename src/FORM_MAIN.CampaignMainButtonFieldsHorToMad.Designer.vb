Imports Newtonsoft.Json
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Animates
Imports MetroSet_UI.Components
Imports MetroSet_UI.Enums
Imports System.Security.Cryptography
Partial Class FORM_MAIN
    Inherits MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN As Button
    Friend WithEvents MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN As Button
    Friend WithEvents SETTINGS_MIN_TO_TRAY_SWITCH As MetroSetSwitch
    Friend WithEvents HOME_CLOSE_BUTTON As Button
    Friend WithEvents HOME_MINIMIZE_BUTTON As Button
    Friend WithEvents MODULES_MANAGER_FILTER As Button
    Friend WithEvents MODULE_FILTER_MENU As ContextMenuStrip
    Friend WithEvents MODULE_FILTER_CAT As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CAT_DCS As ToolStripMenuItem
End Class
