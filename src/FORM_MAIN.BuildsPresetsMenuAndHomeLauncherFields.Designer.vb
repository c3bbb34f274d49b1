Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents BUILDS_MENU_SLOT_02 As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SLOT_03 As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SLOT_04 As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SLOT_05 As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SLOT_06 As ToolStripMenuItem
    Friend WithEvents HOME_BUILDS As Button
    Friend WithEvents HOME_PRESETS As Button
    Friend WithEvents HOME_DIVIDER_001 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents PRESETS_MENU As ContextMenuStrip
    Friend WithEvents PRESETS_MENU_HEADER As ToolStripMenuItem
    Friend WithEvents PRESETS_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents PRESETS_MENU_PRESET_DEF As ToolStripMenuItem
    Friend WithEvents PRESETS_MENU_PRESET_01 As ToolStripMenuItem
    Friend WithEvents PRESETS_MENU_PRESET_02 As ToolStripMenuItem
    Friend WithEvents PRESETS_MENU_PRESET_03 As ToolStripMenuItem
    Friend WithEvents PRESETS_MENU_PRESET_04 As ToolStripMenuItem
    Friend WithEvents PRESETS_MENU_PRESET_VR As ToolStripMenuItem
    Friend WithEvents HOME_PRESET_DATA_CLEAN_TEXTBOX As TextBox
    Friend WithEvents HOME_ELAPSED_SIM_LABEL As Label
    Friend WithEvents HOME_SIM_STATUS As Label
    Friend WithEvents HOME_TS_LAUNCH As Button
    Friend WithEvents HOME_C05_LAUNCH As Button
    Friend WithEvents HOME_C01_LAUNCH As Button
    Friend WithEvents HOME_C04_LAUNCH As Button
    Friend WithEvents HOME_C02_LAUNCH As Button
    Friend WithEvents HOME_C03_LAUNCH As Button
    Friend WithEvents HOME_OPENCOMPOSITE_LAUNCH As Button
    Friend WithEvents HOME_STEAMVR_LAUNCH As Button
    Friend WithEvents HOME_OCULUS_MIR_LAUNCH As Button
    Friend WithEvents HOME_OVR_LAUNCH As Button
    Friend WithEvents HOME_SRS_LAUNCH As Button
    Friend WithEvents HOME_TV_LAUNCH As Button
    Friend WithEvents HOME_TIR_LAUNCH As Button

    Friend WithEvents MODULES_ROTARYWING_AH64D_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ROTARYWING_AH64D_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_AH64D_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ROTARYWING_UH1H_BUTTON_SHOP As Button
End Class
