Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON As Button
    Friend WithEvents ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON As Button
    Friend WithEvents ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON As Button
    Friend WithEvents ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON As Button
    Friend WithEvents SETTINGS_APP_AUTOSCAN As Label
    Friend WithEvents SETTINGS_AUTOSCAN_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SETTINGS_APP_OPACITY_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents APP_SETTINGS_SPU_TEST As ComboBox
    Friend WithEvents SETTINGS_APP_OPACITY As Label
    Friend WithEvents MODULES_PANEL_THEATER_KOLA As Panel
    Friend WithEvents MODULES_THEATER_KOLA_LABEL_TITLE As Label
    Friend WithEvents MODULES_THEATER_KOLA_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_THEATER_KOLA_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_THEATER_KOLA_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_THEATER_KOLA_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_THEATER_KOLA_BUTTON_SHOP As Button
    Friend WithEvents MODULES_THEATER_KOLA_BUTTON_STEAM As Button
    Friend WithEvents MODULES_THEATER_KOLA_BUTTON_MAIN As Button
    Friend WithEvents MODULE_FILTER_DEV_ORBX As ToolStripMenuItem
    Friend WithEvents MODULES_PANEL_HELICOPTERS_CH47F As Panel
    Friend WithEvents MODULES_ROTARYWING_CH47F_LABEL_TITLE As Label
    Friend WithEvents MODULES_ROTARYWING_CH47F_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_CH47F_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_CH47F_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ROTARYWING_CH47F_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_ROTARYWING_CH47F_BUTTON_STEAM As Button
    Friend WithEvents MODULES_ROTARYWING_CH47F_BUTTON_MAIN As Button
    Friend WithEvents SETTINGS_HIDE_LOG As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MASTER_BUILD_MENU_LAUNCH_VRON As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_LAUNCH_VROFF As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_SEPARATOR_05 As ToolStripSeparator
End Class
