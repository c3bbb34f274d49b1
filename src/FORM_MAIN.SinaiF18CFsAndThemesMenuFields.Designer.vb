Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_PANEL_THEATER_SINAI As Panel
    Friend WithEvents MODULES_THEATER_SINAI_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_THEATER_SINAI_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_THEATER_SINAI_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_THEATER_SINAI_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_THEATER_SINAI_BUTTON_SHOP As Button
    Friend WithEvents MODULES_THEATER_SINAI_BUTTON_STEAM As Button
    Friend WithEvents MODULES_THEATER_SINAI_BUTTON_MAIN As Button
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F18C_FS As Panel
    Friend WithEvents MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_FS_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN As Button
    Friend WithEvents MODULE_FILTER_DEV_ONRETECH As ToolStripMenuItem
    Friend WithEvents HOME_MINI_BUTTON As Button
    Friend WithEvents THEMES_MENU As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents THEMES_MENU_LIGHT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_DARK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_MISSIONEDITOR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_SOFTBLUE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_ARMY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_STEEL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_TRON As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_BAJT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_USAF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMES_MENU_THEMATRIX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAB_CONTROL_BUILD_MGMNT As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_BUILD_MGMENT_SIM As TabPage
    Friend WithEvents BUILD_MANAGE_MANAGE_MODULES As Button
    Friend WithEvents BUILD_MANAGE_SCAN_DETAILS As Button
End Class
