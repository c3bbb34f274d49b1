Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT08 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT09 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT10 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT11 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT12 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_CLEAR_SLOTS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS As ContextMenuStrip
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_HEADER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_OCULUS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_STEAM As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_OPENXR_TOOLKIT As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_OPEN_COMPOSITE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_TRACKIR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_TEAMSPEAK As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_SRS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_TACVIEW As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_OLYMPUS_CLIENT As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_WEBVIEWER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM01 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM02 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM03 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM04 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM05 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_CLEAR_SLOT As ToolStripMenuItem
    Friend WithEvents TAB_CONTROL_LAUNCHERS As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_LAUNCHERS_SIMS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_LAUNCHERS_EXT As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents HOME_DIVIDER_LEFT_002 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents THEMES_MENU_TPSGREY As ToolStripMenuItem
End Class
