Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents HOME_SLOT6BUILDToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_BUILDS As System.Windows.Forms.Button
    Friend WithEvents Button_PRESETS As System.Windows.Forms.Button
    Friend WithEvents MetroSetDivider_HOME_001 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents ContextMenuStrip_PRESETS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectAPresetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PRESET_DF_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRESET_01_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRESET_02_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRESET_03_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRESET_04_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRESET_VR_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetroSetTile_PRESET_HIGHLIGHT As MetroSet_UI.Controls.MetroSetTile
    Friend WithEvents MetroSetDivider_HOME_002 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents TextBox_PRESET_DATA_CLEAN As System.Windows.Forms.TextBox
    Friend WithEvents Button_SCAN_DCS_PROCESSES As System.Windows.Forms.Button
    Friend WithEvents Label_ELAPSED As System.Windows.Forms.Label
    Friend WithEvents Label_STATUS As System.Windows.Forms.Label
    Friend WithEvents Button_HOME_TS_LAUNCH As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT1_NAME_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT1_NAME As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT1_SAVE_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT1_SAVE As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT1_PATH_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT1_PATH As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT6_NAME_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT6_NAME As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT6_SAVE_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT6_SAVE As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT6_PATH_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT6_PATH As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT5_NAME_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT5_NAME As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT5_SAVE_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT5_SAVE As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT5_PATH_CLR As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT5_PATH As System.Windows.Forms.Button
    Friend WithEvents Button_HOME_SLOT4_NAME_CLR As System.Windows.Forms.Button

End Class
