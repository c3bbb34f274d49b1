Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Button_MANUAL_CPN_F18C_RPL2 As Button
    Friend WithEvents Button_UNINSTALL_CPN_F18C_RPL2 As Button
    Friend WithEvents Button_INSTALL_CPN_F18C_RPL2 As Button
    Friend WithEvents Button_DCS_SERVER_VER_REFRESH As Button
    Friend WithEvents Button_LAUNCH_WEBGUI As Button
    Friend WithEvents Button_ED_PRESET_LOW As Button
    Friend WithEvents Button_ED_CUSTOM_03 As Button
    Friend WithEvents Button_ED_CUSTOM_02 As Button
    Friend WithEvents Button_ED_CUSTOM_01 As Button
    Friend WithEvents Button_SZ_PRESET_USER As Button
    Friend WithEvents Button_SZ_PRESET_ULTRA As Button
    Friend WithEvents Button_ED_PRESET_VR As Button
    Friend WithEvents Button_ED_PRESET_HIGH As Button
    Friend WithEvents Button_ED_PRESET_MED As Button
    Friend WithEvents TextBox_USN As TextBox
    Friend WithEvents TextBox_ARMY As TextBox
    Friend WithEvents TextBox_MATRIX As TextBox
    Friend WithEvents TextBox_USAF As TextBox
    Friend WithEvents Button_ABOUT_DONATE As Button
    Friend WithEvents Button_Network As Button
    Friend WithEvents Button_SZS_SERVER As Button
    Friend WithEvents Button_ED_SERVER As Button
    Friend WithEvents Button_HOME_MODELVIEWER As Button
    Friend WithEvents Button_HOME_DEDSERV As Button
    Friend WithEvents Button_HOME_CLEAN As Button
    Friend WithEvents Button_HOME_REPAIR As Button
    Friend WithEvents Button_HOME_UPDATE As Button
    Friend WithEvents Button_HOME_LAUNCH_VR_OFF As Button
    Friend WithEvents Button_HOME_LAUNCH_VR_ON As Button
    Friend WithEvents Button_HOME_LAUNCH As Button
    Friend WithEvents MetroSetLabel_UNOFFICAL_SCAN As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_AUTOEXEC As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_SCRIPTS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_ARGUMENTS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_UNINSTALL_UNLISTED_MODULES As Button
    Friend WithEvents Button_INSTALL_UNLISTED_MODULES As Button
    Friend WithEvents Button_UNINSTALL_MODULES As Button
    Friend WithEvents Button_INSTALL_MODULES As Button
    Friend WithEvents Button_SCAN_MODULES As Button
    Friend WithEvents MetroSetLabel_LOAD_PERCENT As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetProgressBar_MAIN_01 As MetroSet_UI.Controls.MetroSetProgressBar
End Class
