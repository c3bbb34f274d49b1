Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_LOAD As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_SAVE As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_BACKUP As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_USERPREV As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_GENERATE As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_PRESET_HEADER As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_LOW As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_MED As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_HIGH As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_VR As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_SZULT As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_SZCIN As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_SZVR As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_SZPERF As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_SIM As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_GAME As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_HEADER As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1 As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2 As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3 As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4 As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5 As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1 As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2 As ToolStripMenuItem
    Friend WithEvents OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3 As ToolStripMenuItem
    Friend WithEvents OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents TAB_CONTROL_MAIN_ADV_UPDATER As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents ADV_UPD_OPTIONS_HEADER As Label
End Class
