Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TRACKIR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TRACKIR_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TRACKIR_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_MENU_RADIO_HEADER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TEAMSPEAK As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_SRS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_MENU_FLIGHT_HEADER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TACVIEW As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OLYMPUS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_DCSVIEWER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_SEPARATOR_03 As ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_MENU_CUSTOM_HEADER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS01 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS02 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS03 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS04 As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS05 As ToolStripMenuItem
    Friend WithEvents THEMES_MENU_HEADER As ToolStripMenuItem
    Friend WithEvents THEMES_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_SRS_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_SRS_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TACVIEW_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TACVIEW_CLEAR As ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_EXTERNAL_APPS As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_TACVIEW_32BIT As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OLYMPUS_CLIENT As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OLYMPUS_SERVER As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OLYMPUS_BROWSE As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OLYMPUS_CLEAR As ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_CUS01_BROWSE As ToolStripMenuItem
End Class
