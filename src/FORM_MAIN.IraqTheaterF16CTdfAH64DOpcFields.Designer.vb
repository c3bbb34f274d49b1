Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents PROCESSES_APP_THREADS_MENU_THREAD_13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_APP_THREADS_MENU_SEPARATOR_01 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PROCESSES_APP_THREADS_MENU_SCAN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F16C_TDF As System.Windows.Forms.Panel
    Friend WithEvents MODULES_CAMPAIGNS_F16C_TDF_LABEL_TITLE As System.Windows.Forms.Label
    Friend WithEvents MODULES_CAMPAIGNS_F16C_TDF_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_TDF_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_TDF_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_TDF_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_TDF_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MAIN As System.Windows.Forms.Button
    Friend WithEvents MODULES_PANEL_CAMPAIGN_AH64D_OPC As System.Windows.Forms.Panel
    Friend WithEvents MODULES_CAMPAIGNS_AH64D_OPC_LABEL_TITLE As System.Windows.Forms.Label
    Friend WithEvents MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_STEAM As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_AH64D_OPC_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MAIN As System.Windows.Forms.Button
    Friend WithEvents MODULES_PANEL_THEATER_IRAQ As Panel
    Friend WithEvents MODULES_THEATER_IRAQ_LABEL_TITLE As Label
    Friend WithEvents MODULES_THEATER_IRAQ_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_THEATER_IRAQ_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_THEATER_IRAQ_BUTTON_STEAM As Button
    Friend WithEvents MODULES_THEATER_IRAQ_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_THEATER_IRAQ_BUTTON_SHOP As Button
    Friend WithEvents MODULES_THEATER_IRAQ_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_THEATER_IRAQ_BUTTON_MAIN As Button
    Friend WithEvents MASTER_BUILD_MENU_SIM_PATH_NAVIGATE As ToolStripMenuItem
End Class
