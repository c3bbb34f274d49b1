Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS As Button
    Friend WithEvents PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH As Panel
    Friend WithEvents ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX As TextBox
    Friend WithEvents PANELTEXTBOX_ADVUPDATE_USRSPEC_CUSTOMVERSION As Panel
    Friend WithEvents ADV_UPD_OPTIONS_VERSION_TEXTBOX As TextBox
    Friend WithEvents PANELTEXTBOX_ADVUPDATE_USRSPEC_CUSTOMBRANCH As Panel
    Friend WithEvents ADV_UPD_OPTIONS_BRANCH_TEXTBOX As TextBox
    Friend WithEvents ADV_UPD_OPTIONS_RECOMPILE_SHADERS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents ADV_UPD_OPTIONS_ADV_UPDATER_CLEAR_CACHE As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents ADV_UPD_OPTIONS_ED_INSTALLERS_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_LAUNCH_MODE As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER As DateTimePicker
    Friend WithEvents ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents ADV_UPD_OPTIONS_DXDIAG_GEN_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_ED_STABLE_CHANGELOGS_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_UPDATE_USER As Button
    Friend WithEvents ADV_UPD_OPTIONS_UPDATE_ALPHA As Button
    Friend WithEvents ADV_UPD_OPTIONS_UPDATE_BETA As Button
    Friend WithEvents ADV_UPD_OPTIONS_UPDATE_REL As Button
    Friend WithEvents ADV_UPD_OPTIONS_APPLY_LOCAL_CHANGE_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_UPDATER_SETTINGS_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_MODULE_IDS_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_LEGACY_BUILDS_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_ACTIVE_BUILDS_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_UPDATER_USE_BUTTON As Button
    Friend WithEvents ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents ADV_UPD_OPTIONS_NEWINSTBRANCH As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents ADV_UPD_OPTIONS_LOCALSOURCE As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents ADV_UPD_OPTIONS_UPDATER_LAUNCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents ADV_UPD_OPTIONS_UPDATER_SILENT As MetroSet_UI.Controls.MetroSetSwitch
End Class
