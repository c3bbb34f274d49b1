Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents BUILDS_MENU_SLOT_10 As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SLOT_11 As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SLOT_12 As ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_07 As ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_SETTINGS_MENU_SLOT07 As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT7 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT7 As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT7 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT7 As ToolStripMenuItem
    Friend WithEvents MASTER_PRESET_MENU_RENAME As ToolStripMenuItem
    Friend WithEvents MASTER_PRESET_MENU_RESTORE As ToolStripMenuItem
    Friend WithEvents MASTER_PRESET_MENU As ContextMenuStrip
    Friend WithEvents MASTER_BUILD_MENU As ContextMenuStrip
    Friend WithEvents MASTER_BUILD_MENU_NAME As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_VERSION As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents MASTER_BUILD_MENU_SIM_PATH As ToolStripMenuItem
    Public WithEvents MASTER_BUILD_MENU_SIM_PATH_BROWSE As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_SIM_PATH_MANUAL As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_SIM_PATH_CLEAR As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents MASTER_BUILD_MENU_PROFILE_PATH As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_PROFILE_PATH_BROWSE As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_PROFILE_PATH_MANUAL As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_PROFILE_PATH_CLEAR As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_PROFILE_PATH_AUTO As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents MASTER_BUILD_MENU_RENAME As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_RESTORE As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_SEPARATOR_03 As ToolStripSeparator
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_DEFAULT As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_RELEASE As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_BETA As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_ALPHA As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_CUSTOM As ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH As ToolStripTextBox
End Class
