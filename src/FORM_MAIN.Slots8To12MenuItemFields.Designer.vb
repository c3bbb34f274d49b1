Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MASTER_BUILD_MENU_SEPARATOR_04 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MASTER_BUILD_MENU_RESET As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_08 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_SETTINGS_MENU_SLOT08 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_SETTINGS_MENU_SLOT09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_SETTINGS_MENU_SLOT10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_SETTINGS_MENU_SLOT11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_SETTINGS_MENU_SLOT12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SIM_SLOT12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_SERVER_SLOT12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_UPD_SLOT12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROCESSES_MDL_SLOT12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_LOCALSOURCE As System.Windows.Forms.ToolStripMenuItem
End Class
