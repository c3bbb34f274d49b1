Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_INSTALL_F15ES4 As Button
    Friend WithEvents MetroSetCheckBox_F15ES4 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_MB339APAN As Button
    Friend WithEvents Button_MANUAL_MB339APAN As Button
    Friend WithEvents Button_UNINSTALL_MB339APAN As Button
    Friend WithEvents Button_INSTALL_MB339APAN As Button
    Friend WithEvents MetroSetCheckBox_MB339APAN As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetLabel_SERV_EVENTTAKEOFF As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_SERV_WEBGUI As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PILOT_LOGBOOK_02 As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PILOT_LOGBOOK As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PILOT_LOGBOOK_03 As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents RichTextBox_LOGBOOK As RichTextBox
    Friend WithEvents Button_LOGBOOK_REFRESH As Button
    Friend WithEvents MetroSetLabel_MODULES_HOME As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_STEAM_AH64D As Button
    Friend WithEvents Button_STEAM_UH1H As Button
    Friend WithEvents Button_STEAM_SA342 As Button
    Friend WithEvents Button_STEAM_MI8MTV2 As Button
    Friend WithEvents Button_STEAM_MI24P As Button
    Friend WithEvents Button_STEAM_KA503 As Button
    Friend WithEvents Button_STEAM_KA502 As Button
    Friend WithEvents MetroSetComboBox_THEME As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents Button_STEAM_F5E As Button
    Friend WithEvents Button_STEAM_FA18C As Button
    Friend WithEvents Button_STEAM_F16C As Button
    Friend WithEvents Button_STEAM_F15ES4 As Button
    Friend WithEvents Button_STEAM_F15C As Button
    Friend WithEvents Button_STEAM_F14 As Button
    Friend WithEvents Button_STEAM_C101 As Button
    Friend WithEvents Button_STEAM_AV8B As Button
    Friend WithEvents Button_STEAM_AJS37 As Button
    Friend WithEvents Button_STEAM_A10C_v2 As Button
    Friend WithEvents Button_STEAM_A10C As Button
    Friend WithEvents Button_STEAM_A10A As Button
    Friend WithEvents Button_STEAM_YAK52 As Button
    Friend WithEvents Button_STEAM_T51D As Button
    Friend WithEvents Button_STEAM_SPIT As Button
    Friend WithEvents Button_STEAM_P51D As Button
    Friend WithEvents Button_STEAM_P47D As Button
    Friend WithEvents Button_STEAM_MOSQUITO As Button
    Friend WithEvents Button_STEAM_I16 As Button
    Friend WithEvents Button_STEAM_FW190D9 As Button
End Class
