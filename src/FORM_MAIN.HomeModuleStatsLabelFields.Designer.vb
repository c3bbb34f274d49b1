Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_07 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_SIM_PROCESSES As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_MDV_PROCESSES As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_UPD_PROCESSES As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_08 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_APP_NOTIFICATION As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_UI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_TRAYONLY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_RESTORE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_SEPARATOR_09 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTEM_TRAY_APP_UPDATE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_RESTART As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTEM_TRAY_APP_QUIT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents APP_HOME_HEADER_LABEL As System.Windows.Forms.Label
    Friend WithEvents SYSTEM_TRAY_APP_BUILD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents BUILDS_MENU_RESCAN As ToolStripMenuItem
    Friend WithEvents PRESETS_MENU_SEPARATOR_03 As ToolStripSeparator
    Friend WithEvents PRESETS_MENU_RESCAN As ToolStripMenuItem
    Friend WithEvents MetroSetSwitch_TEST_BUTTONS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents HOME_LOGBOOK_PILOT_DATA As Label
    Friend WithEvents HOME_LOGBOOK_FLIGHT_DATA As Label
    Friend WithEvents HOME_LOGBOOK_MISSION_DATA As Label
    Friend WithEvents HOME_PRESET_SCENERY_DATA As Label
    Friend WithEvents HOME_PRESET_RENDERING_DATA As Label
    Friend WithEvents HOME_PRESET_SHADER_DATA As Label
    Friend WithEvents HOME_PRESET_VIRTUALREALITY_DATA As Label
    Friend WithEvents HOME_PRESET_LIGHTING_DATA As Label
    Friend WithEvents HOME_VERSIONS_DATA As Label
    Friend WithEvents HOME_MODULE_STATS As Label
    Friend WithEvents HOME_DCS_JETS As Label
    Friend WithEvents HOME_DCS_TRRN As Label
    Friend WithEvents HOME_FCS_JETS As Label
    Friend WithEvents HOME_DCS_HELO As Label
    Friend WithEvents HOME_DCS_PROP As Label
    Friend WithEvents HOME_DCS_TOTL As Label
    Friend WithEvents HOME_DCS_UNLC As Label
    Friend WithEvents HOME_DCS_UTIL As Label
    Friend WithEvents HOME_DCS_DISC As Label
    Friend WithEvents HOME_DCS_CMPN As Label
    Friend WithEvents HOME_DCS_TECH As Label
    Friend WithEvents HOME_DCS_ASST As Label
    Friend WithEvents HOME_PROGRESS_PERCENT As Label
End Class
