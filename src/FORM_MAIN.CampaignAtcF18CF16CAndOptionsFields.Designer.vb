Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' WithEvents lets handlers in this form bind to these controls with Handles clauses. Assigning
    ''' a new instance to a field moves those handlers to the new control, and renaming a field
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN As Button
    ''' <summary>
    ''' The F16C campaign controls follow the same set of buttons, title and checkbox as the F18C
    ''' ones, so a change to one campaign's handlers usually needs the matching change here.
    ''' </summary>
    Friend WithEvents MODULES_PANEL_CAMPAIGN_F16C_ATC As Panel
    Friend WithEvents MODULES_CAMPAIGNS_F16C_ATC_LABEL_TITLE As Label
    Friend WithEvents MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN As Button
    Friend WithEvents MODULE_FILTER_CPNTRN_KOLA As ToolStripMenuItem
    Friend WithEvents PANELTEXTBOX_MAX_FPS As Panel
    ''' <summary>
    ''' This is a plain TextBox, so its Text is a free string and any code reading a frame limit
    ''' from it has to parse and range-check it itself.
    ''' </summary>
    Friend WithEvents OPTIONS_EDITOR_RENDER_MAX_FPS As TextBox
    Friend WithEvents OPTIONS_EDITOR_VIEWS_ENHANCED_SPOTTING_SYSTEM_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL As Label
    Friend WithEvents DONATE_LINKS_MENU_YOUTUBE As ToolStripMenuItem
    Friend WithEvents DONATE_LINKS_MENU_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents HOME_TELDEVIK_VERSIONS_DATA As Label
    Friend WithEvents HOME_TELDEVIK_SERVERS_DATA As Label
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents HOME_BUILDS_RESCAN As Button
    Friend WithEvents HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER As Panel
    Friend WithEvents HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER As Label
    Friend WithEvents HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER As Panel
End Class
