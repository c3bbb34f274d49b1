Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_SIMULATOR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_OLYMPUS_SERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_ITEMS_SEPARATOR_02 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON As System.Windows.Forms.Button
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SEPARATOR_02 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH_HEADER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_CUSTOM_SEPARATOR_00 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION_HEADER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SEPARATOR_03 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents ADV_UPD_OPTIONS_MULTIPLE_UPDATERS As System.Windows.Forms.Label
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_SEPARATOR_00 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ADV_LAUNCH_OPTIONS_FORCE_VR_PRESET_LABEL As System.Windows.Forms.Label
End Class
