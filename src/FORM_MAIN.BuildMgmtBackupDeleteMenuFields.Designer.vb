Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents BUILD_MANAGEMENT_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents BUILD_MANAGEMENT_MENU_CONFIG_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_CONFIG_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_USERPROFILE_FOLDERS As Button
    Friend WithEvents BUILD_MANAGEMENT_MENU_SHADERS_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_SHADERS_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_METASHADERS_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_LOGS_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_LOGS_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_MISSIONS_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_MISSIONS_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_SCREENSHOTS_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_SCREENSHOTS_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TRACKS_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TRACKS_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_LIVERIES_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_LIVERIES_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_MODS_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_MODS_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents BUILD_MANAGEMENT_MENU_AIRCRAFT_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_AIRCRAFT_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TERRAIN_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TERRAIN_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TECHNOLOGY_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TECHNOLOGY_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_CAMPAIGNS_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_CAMPAIGNS_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_RESOURCE_BACKUP As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_RESOURCE_DELETE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_SERVICE_BACKUP As ToolStripMenuItem
End Class
