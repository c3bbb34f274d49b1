Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_AUDIO_TURN_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MODULES_PANEL_CAMPAIGN_MI24P_TBP As Panel
    Friend WithEvents MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN As Button
    Friend WithEvents MODULE_FILTER_CPNAC_MI24 As ToolStripMenuItem
    Friend WithEvents SETTINGS_COMPARE_PROMPT_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX As TextBox
    Friend WithEvents SETTINGS_THEME_HEX_CODE_MASTER As TextBox
    Friend WithEvents SETTINGS_THEME_HEX_CODE_EXPORT As TextBox
    Friend WithEvents MODULE_INFO_PANEL As Panel
    Friend WithEvents MODULE_INFO_PANEL_CLOSE_BUTTON As Button
    Friend WithEvents MODULE_INFO_RELDATE_VERSION As Label
    Friend WithEvents MODULE_INFO_CATEGORY As Label
    Friend WithEvents MODULE_INFO_TITLE As Label
    Friend WithEvents MODULE_INFO_LOGO As PictureBox
    Friend WithEvents MODULE_INFO_HTML_YT_CODE As TextBox
    Friend WithEvents MODULE_INFO_STATE As Label
    Friend WithEvents MODULE_INFO_PANEL_BORDER As Panel
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MODULES_PANEL_ASSETPACK_CHINESE As Panel
    Friend WithEvents MODULES_ASSETPACK_CHINESE_BUTTON_MAIN As Button
    Friend WithEvents MODULES_PANEL_ASSETPACK_FALKLANDS As Panel
    Friend WithEvents MODULES_ASSETPACK_FALKLANDS_BUTTON_MAIN As Button
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F16C_FIWOS As Panel
    Friend WithEvents MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL As Button
End Class
