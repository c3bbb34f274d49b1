Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_03 As ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_04 As ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_05 As ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_06 As ToolStripMenuItem
    Friend WithEvents TAB_CONTROL_MAIN_BUILD_MANAGE As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MAIN_SERVER_SETTINGS As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_DEDSERV_STD_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MODULES_ASSETPACK_CVN_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ASSETPACK_CVN_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ASSETPACK_CVN_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ASSETPACK_CVN_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ASSETPACK_WWII_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ASSETPACK_WWII_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ASSETPACK_WWII_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP As Button
    Friend WithEvents MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_ASSETPACK_CVN_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_ASSETPACK_WWII_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_TECHNOLOGY_NS430_SA342_BUTTON_SHOP As Button
    Friend WithEvents MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_TECHNOLOGY_NS430_SA342_BUTTON_UNINSTALL As Button
End Class
