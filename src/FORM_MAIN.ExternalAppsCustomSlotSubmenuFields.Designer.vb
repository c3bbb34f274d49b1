Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents EXTERNAL_APPS_MENU_CUS01_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS01_RENAME As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS01_PARAMS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS01_WORKDIR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS02_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS02_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS02_RENAME As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS02_PARAMS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS02_WORKDIR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS03_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS03_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS03_RENAME As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS03_PARAMS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS03_WORKDIR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS04_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS04_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS04_RENAME As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS04_PARAMS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS04_WORKDIR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS05_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS05_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS05_RENAME As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS05_PARAMS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS05_WORKDIR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_DCSVIEWER_CHECK As ToolStripMenuItem
    Friend WithEvents SERVER_SETTINGS_EVENT_PLY_CONNECT As Label
    Friend WithEvents SERVER_SETTINGS_EVENT_PLY_EJECT As Label
    Friend WithEvents SERVER_SETTINGS_EVENT_PLY_ROLE As Label
End Class
