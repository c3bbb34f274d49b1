Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents Chart_USER_STATS As DataVisualization.Charting.Chart
    Friend WithEvents TextBox_DEFAULT_SIM_OPTIONS As TextBox
    Friend WithEvents Button_SERV_PRESET_DEF As Button
    Friend WithEvents Button_SERV_PRESET_DED As Button
    Friend WithEvents MetroSetLabel_SERVER_PRESET As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_SERV_PRESET_CMP As Button
    Friend WithEvents Button_DOWLOAD_CPN_A10C_OPF As Button
    Friend WithEvents Button_PROCESS_DCS_SERVER As Button
    Friend WithEvents Timer_SERVER As Timer
    Friend WithEvents ContextMenuStrip_SERVER_PROCESSES As ContextMenuStrip
    Friend WithEvents PROCESSES_SERVER_SEPARATOR As ToolStripSeparator
    Friend WithEvents CloseEDDedServerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SERVER_SLOT1_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SERVER_SLOT2_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SERVER_SLOT3_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SERVER_SLOT4_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SERVER_SLOT5_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SERVER_SLOT6_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SERVER_NONE_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MetroSetTabControl_OPTIONS_EDITOR As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_OPTIONS_PLUGINS As TabPage
    Friend WithEvents TextBox_USER_ASPECT As TextBox
End Class
