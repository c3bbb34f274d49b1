Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MASTER_BUILD_MENU_LAUNCH_SERVER As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_LAUNCH_SERVER_GUI As ToolStripMenuItem
    Friend WithEvents OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE As Label
    Friend WithEvents OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL As Label
    Friend WithEvents LOG_MENU_HIDE As ToolStripMenuItem
    Friend WithEvents TAB_CONTROL_VERSIONS_SERVERS As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_VERSIONS_SERVERS_VERSIONS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_VERSIONS_SERVERS_CONSOLE As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents HOME_DIVIDER_002 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents TAB_CONTROL_INFORMATION As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_INFORMATION_PRESETS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_INFORMATION_LOGBOOK As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_INFORMATION_MODULES As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents HOME_SERVERS_DATA As Label
    Friend WithEvents HOME_LOGBOOK_PILOT_PICTURE As PictureBox
    Friend WithEvents ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON As Button
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT12 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU As ContextMenuStrip
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_HEADER As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT01 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT02 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT03 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT04 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT05 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT06 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT07 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT08 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT09 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT10 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SLOT11 As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU As ContextMenuStrip
    Friend WithEvents UPDATE_ALL_SLOT_MENU_HEADER As ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT01 As ToolStripMenuItem
End Class
