Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_ROTARYWING_UH1H_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_UH1H_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_SA342_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ROTARYWING_SA342_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_SA342_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_MI24P_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ROTARYWING_MI24P_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_MI24P_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V2_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL As Button
    Friend WithEvents SETTINGS_STARTUP_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SETTINGS_RESTORE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SETTINGS_NOTIFICATIONS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SETTINGS_CHECKAPPUPDATE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SETTINGS_USERMODS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SETTINGS_UserP_CUSTOM_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_ADV_UPDATE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents LOCAL_SOURCE_MENU As ContextMenuStrip
    Friend WithEvents LOCAL_SOURCE_MENU_HEADER As ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_01 As ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_02 As ToolStripMenuItem
End Class
