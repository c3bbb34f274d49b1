Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents PRESETS_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents PRESETS_MENU_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents MODULES_ROTARYWING_KA50V3_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V3_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_F15E_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_F15E_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_F15E_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_F15E_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_F15E_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_MB339_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_MB339_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_MB339_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_MB339_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_MB339_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents HOME_LOGBOOK_RICHTEXT_BOX As RichTextBox
    Friend WithEvents MODULES_ROTARYWING_AH64D_BUTTON_STEAM As Button
    Friend WithEvents MODULES_ROTARYWING_UH1H_BUTTON_STEAM As Button
    Friend WithEvents MODULES_ROTARYWING_SA342_BUTTON_STEAM As Button
    Friend WithEvents MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM As Button
    Friend WithEvents MODULES_ROTARYWING_MI24P_BUTTON_STEAM As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V3_BUTTON_STEAM As Button
    Friend WithEvents MODULES_ROTARYWING_KA50V2_BUTTON_STEAM As Button
    Friend WithEvents MODULES_JETS_F5E_BUTTON_STEAM As Button
    Friend WithEvents MODULES_JETS_F18C_BUTTON_STEAM As Button
    Friend WithEvents MODULES_JETS_F16C_BUTTON_STEAM As Button
End Class
