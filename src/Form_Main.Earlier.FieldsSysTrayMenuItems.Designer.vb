Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents SYSTRAY_SELECTEDPRESETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_ToolStripSeparator_C As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTRAY_SelectBuildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_SelectPresetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_ToolStripSeparator_D As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTRAY_LaunchEDSimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_LaunchEDSimWVROnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_LaunchEDSimWVROffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_LaunchEDModelViewerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_RepairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_CleanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_EDUpdaterSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_ToolStripSeparator_F As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTRAY_CloseEDProcessesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseDCSWorldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseEDUpdaterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseEDModelViewerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_ToolStripSeparator_G As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTRAY_AppNotificationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_RestoreApplicationWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_CheckForApplicationUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_ToolStripSeparator_H As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTRAY_RestartApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_CloseApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_ToolStripSeparator_E As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SYSTRAY_PRESET_DF_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_PRESET_VR_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_PRESET_01_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_PRESET_02_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_PRESET_03_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_PRESET_04_MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_BUILD01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_BUILD02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_BUILD03ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
