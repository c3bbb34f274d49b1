Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents BUILD_MANAGEMENT_MENU_SERVICE_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_SEPARATOR_03 As ToolStripSeparator
    Friend WithEvents BUILD_MANAGEMENT_MENU_PROFILE_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_PROFILE_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TACVIEW_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TACVIEW_DELETE As ToolStripMenuItem
    Friend WithEvents MODULES_MANAGER_DEEP_SCAN_NOTICE As Label
    Friend WithEvents MODULES_MANAGER_UNLICENSED_NOTICE As Label
    Friend WithEvents SETTINGS_APP_THEME As Label
    Friend WithEvents SETTINGS_TAB_STYLE As Label
    Friend WithEvents SETTINGS_LAST_POSITION As Label
    Friend WithEvents SETTINGS_APP_HIDE As Label
    Friend WithEvents SETTINGS_APP_SYSTRAY As Label
    Friend WithEvents SETTINGS_APP_MINIMIZED As Label
    Friend WithEvents SETTINGS_APP_DEEPSCAN As Label
    Friend WithEvents SETTINGS_APP_PRESET_PROMPT As Label
    Friend WithEvents SETTINGS_APP_MODS_PROMPT As Label
    Friend WithEvents SETTINGS_APP_NOTIFICATIONS As Label
    Friend WithEvents SETTINGS_APP_COMPARE As Label
    Friend WithEvents SETTINGS_APP_UNCHECK As Label
    Friend WithEvents SETTINGS_APP_USER_PROFILE As Label
    Friend WithEvents SETTINGS_APP_UPDATE As Label
    Friend WithEvents SETTINGS_USER_PROFILE_PATH As Label
    Friend WithEvents SETTINGS_APP_PROMPTS_HEADER As Label
    Friend WithEvents SETTINGS_APP_WINDOW_HEADER As Label
    Friend WithEvents SETTINGS_APP_THEME_HEADER As Label
    Friend WithEvents SETTINGS_APP_MANAGEMENT_HEADER As Label
    Friend WithEvents SETTINGS_APP_SCAN_HEADER As Label
    Friend WithEvents EXTERNAL_APPS_MENU As ContextMenuStrip
    Friend WithEvents EXTERNAL_APPS_MENU_HEADER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_MENU_VR_HEADER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_STEAMVR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_STEAMVR_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_STEAMVR_CLEAR As ToolStripMenuItem
    Friend WithEvents SETTINGS_MANAGE_EXT_APPS_BUTTON As Button
    Friend WithEvents EXTERNAL_APPS_MENU_OPENXR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OPENXR_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OPENXR_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OPENCOMPOSITE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE As ToolStripMenuItem
End Class
