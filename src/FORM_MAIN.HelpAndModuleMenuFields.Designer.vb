Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents USER_SETTINGS_MANAGEMENT_FOLDER As ToolStripMenuItem
    Friend WithEvents HELP_MENU As ContextMenuStrip
    Friend WithEvents HELP_MENU_LABEL As ToolStripMenuItem
    Friend WithEvents HELP_MENU_MANUAL As ToolStripMenuItem
    Friend WithEvents HELP_MENU_SEPARATOR_001 As ToolStripSeparator
    Friend WithEvents HELP_MENU_VIDEO_01 As ToolStripMenuItem
    Friend WithEvents HELP_MENU_SEPARATOR_000 As ToolStripSeparator
    Friend WithEvents HELP_MENU_VIDEO_00 As ToolStripMenuItem
    Friend WithEvents MODULE_MAIN_MENU As ContextMenuStrip
    Friend WithEvents MODULE_MENU_NAME As ToolStripMenuItem
    Friend WithEvents MODULE_MENU_SEPARATOR_00 As ToolStripSeparator
    Friend WithEvents MODULE_MENU_INSTALL As ToolStripMenuItem
    Friend WithEvents MODULE_MENU_UNINSTALL As ToolStripMenuItem
    Friend WithEvents MODULE_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents MODULE_MENU_MANUALS As ToolStripMenuItem
    Friend WithEvents MODULE_MENU_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents MODULE_MENU_EDSTORE As ToolStripMenuItem
    Friend WithEvents MODULE_MENU_STEAM As ToolStripMenuItem
    Friend WithEvents MODULE_MENU_SEPARATOR_03 As ToolStripSeparator
    Friend WithEvents MODULE_MENU_TRAILER01 As ToolStripMenuItem
    Friend WithEvents MODULES_PANEL_UTILITIES_OLYMPUS As Panel
    Friend WithEvents MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP As Button
    Friend WithEvents MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN As Button
    Friend WithEvents MODULE_FILTER_DEV_UNL_REFUGEES As ToolStripMenuItem
    Friend WithEvents MODULES_PANEL_CAMPAIGN_P51D_DEBDEN As Panel
    Friend WithEvents MODULES_CAMPAIGNS_P51D_DE_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_DE_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_DE_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_DE_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_P51D_DE_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_DE_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_P51D_DE_BUTTON_MAIN As Button
    Friend WithEvents HOME_BUILD_HIGHLIGHT_RIGHT As Label
    Friend WithEvents USER_SETTINGS_MANAGEMENT_THEME As ToolStripMenuItem
    Friend WithEvents USER_SETTINGS_MANAGEMENT_004 As ToolStripSeparator
    Friend WithEvents TAB_CONTROL_MAIN_TELDEVIK_PRODS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents FLOW_PANEL_TELDEVIK_PRODS As FlowLayoutPanel
    Friend WithEvents MODULES_PANEL_TELDEVIK_PRODUCT_LIVERY_ED_PACK As Panel
    Friend WithEvents TELDEVIK_PRODUCT_LIVERY_EDPACK_SHOP_BUTTON As Button

End Class
