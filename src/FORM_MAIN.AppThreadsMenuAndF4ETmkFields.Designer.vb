Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN As Button

    Friend WithEvents MODULES_PANEL_CAMPAIGN_F4E_TMK As Panel
    Friend WithEvents MODULES_CAMPAIGNS_F4E_TMK_LABEL_TITLE As Label
    Friend WithEvents MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN As Button
    Friend WithEvents THEMES_MENU_CURRENT As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNDEV_FLYINGCYKING As ToolStripMenuItem
    Friend WithEvents MODULE_FILTER_CPNAC_F4E As ToolStripMenuItem
    Friend WithEvents OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL As Label
    Friend WithEvents OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL As Label
    Friend WithEvents HOME_PROCESS_APP_THREADS As Button
    Friend WithEvents PROCESSES_APP_THREADS_MENU As ContextMenuStrip
    Friend WithEvents PROCESSES_APP_THREADS_MENU_HEADER As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_00 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_01 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_02 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_03 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_04 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_05 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_06 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_07 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_08 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_09 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_10 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_11 As ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_12 As ToolStripMenuItem
End Class
