Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT02 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT03 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT04 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT05 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT06 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT07 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT08 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT09 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT10 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT11 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT12 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SEPARATOR_01 As Windows.Forms.ToolStripSeparator
    Friend WithEvents UPDATE_ALL_SLOT_MENU_SLOT_CLEAR As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HOME_USER_SETTINGS_BUTTON As Windows.Forms.Button
    Friend WithEvents HELP_MENU_SEPARATOR_002 As Windows.Forms.ToolStripSeparator
    Friend WithEvents DONATE_LINKS_MENU As Windows.Forms.ContextMenuStrip
    Friend WithEvents DONATE_LINKS_MENU_PAYPAL As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DONATE_LINKS_MENU_CASHAPP As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DONATE_LINKS_MENU_SEPARATOR_00 As Windows.Forms.ToolStripSeparator
    Friend WithEvents DONATE_LINKS_MENU_FACEBOOK As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DONATE_LINKS_MENU_EFILES As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DONATE_LINKS_MENU_EDTHREAD As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABOUT_DONATE_LINKS As Windows.Forms.Button
    Friend WithEvents DONATE_LINKS_MENU_HEADER As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DONATE_LINKS_MENU_SEPARATOR_01 As Windows.Forms.ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS As Windows.Forms.ContextMenuStrip
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_HEADER As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SEPARATOR_00 As Windows.Forms.ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT01 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT02 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT03 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT05 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT06 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT07 As Windows.Forms.ToolStripMenuItem
End Class
