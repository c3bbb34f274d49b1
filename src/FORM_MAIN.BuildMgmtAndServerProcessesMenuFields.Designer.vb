Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents BUILD_MANAGEMENT_DIVIDER_001 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents TAB_CONTROL_BUILD_MGMENT_SG As TabPage
    Friend WithEvents BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER As Button
    Friend WithEvents BUILD_MANAGEMENT_SCANSG_DETAILS As Button
    Friend WithEvents BUILD_MANAGEMENT_DIVIDER_004 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents BUILD_MANAGEMENT_BUILD_STATS_CHART As DataVisualization.Charting.Chart
    Friend WithEvents BUILD_MANAGEMENT_CONFIG_DEL_FOLDER As Button
    Friend WithEvents BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER As Button
    Friend WithEvents BUILD_MANAGEMENT_CONFIG_COPY_FOLDER As Button
    Friend WithEvents BUILD_MANAGEMENT_DESTINATION_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents BUILD_MANAGEMENT_SOURCE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents BUILD_MANAGEMENT_USER_STATS_CHART As DataVisualization.Charting.Chart
    Friend WithEvents OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS As TextBox
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD As Button
    Friend WithEvents HOME_PROCESS_DCS_SERVER_BUTTON As Button
    Friend WithEvents MASTER_SRV_TIMER As Timer
    Friend WithEvents PROCESSES_SRV_MENU As ContextMenuStrip
    Friend WithEvents PROCESSES_SERVER_RESCAN As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_HEADER As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents PROCESSES_SERVER_SLOT1 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT2 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT3 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT4 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT5 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT6 As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_NONE As ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents PROCESSES_SIM_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents PROCESSES_SIM_RESCAN As ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SEPERATOR_02 As ToolStripSeparator
    Friend WithEvents PROCESSES_MDL_RESCAN As ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents PROCESSES_UPD_RESCAN As ToolStripMenuItem
    Friend WithEvents TAB_CONTROL_OPTIONS_EDITOR As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_OPTIONS_RENDERING As TabPage
    Friend WithEvents TAB_CONTROL_OPTIONS_SHADERS As TabPage
    Friend WithEvents TAB_CONTROL_OPTIONS_TERRAIN As TabPage
    Friend WithEvents TAB_CONTROL_OPTIONS_VR As TabPage
    Friend WithEvents TAB_CONTROL_OPTIONS_VIEWS As TabPage
    Friend WithEvents TAB_CONTROL_OPTIONS_SOUND As TabPage
    Friend WithEvents TAB_CONTROL_OPTIONS_DIFFICULTY As TabPage
End Class
