Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM As Button
    Friend WithEvents MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP As Button
    Friend WithEvents MODULES_THEATER_AFGHANISTAN_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN As Button
    Friend WithEvents SETTINGS_EXTAPP_MANAGEMENT_HEADER As Label
    Friend WithEvents APP_SETTINGS_MANAGE_EXT_APPS_BUTTON As Button
    Friend WithEvents MASTER_BUILD_MENU_LAUNCH_LAUNCHER As ToolStripMenuItem
    Friend WithEvents MODULES_PANEL_JETS_FCS_F5E As Panel
    Friend WithEvents MODULES_JETS_FCS_F5E_LABEL_TITLE As Label
    Friend WithEvents MODULES_JETS_FCS_F5E_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_FCS_F5E_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_FCS_F5E_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_FCS_F5E_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_FCS_F5E_BUTTON_STEAM As Button
    Friend WithEvents MODULES_JETS_FCS_F5E_BUTTON_MAIN As Button
    Friend WithEvents MODULES_PANEL_JETS_FCS_F86F As Panel
    Friend WithEvents MODULES_JETS_FCS_F86F_LABEL_TITLE As Label
    Friend WithEvents MODULES_JETS_FCS_F86F_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_FCS_F86F_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_FCS_F86F_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_FCS_F86F_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_FCS_F86F_BUTTON_STEAM As Button
    Friend WithEvents MODULES_JETS_FCS_F86F_BUTTON_MAIN As Button
    Friend WithEvents MODULES_PANEL_JETS_FCS_MIG15 As Panel
    Friend WithEvents MODULES_JETS_FCS_MIG15_LABEL_TITLE As Label
    Friend WithEvents MODULES_JETS_FCS_MIG15_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_FCS_MIG15_BUTTON_INSTALL As Button
End Class
